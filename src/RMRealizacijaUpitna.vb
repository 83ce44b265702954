' Collects filter choices for RMRealizacijaReport for one warehouse type. On load it fills five
' selectable grids, a grouping check list, a period combo and a unit combo, then selects every
' grid row. Two radio groups change what two of the grids hold and rename the matching grouping
' entry. The period combo writes a date range computed by DatumiPrijedlog_Vrati. On print, the
' selected rows become tables in a DataSet and the checked grouping entries become a pipe-joined
' key; both go to the report with the other options, and isLoading keeps change handlers idle
' while the form is filled.
Imports DevExpress.XtraEditors.Controls

Public Class RMRealizacijaUpitna
    ''' <summary>
    ''' The caller sets this before the form loads. It decides which warehouses fill the first grid
    ''' and which help topic opens, and chkSvaSkladista overwrites it with 0.
    ''' </summary>
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' Copy of myVS taken on load, so that clearing chkSvaSkladista can restore the caller's value
    ''' after myVS was set to 0.
    ''' </summary>
    Private pocetniVS As VrsteSkladista

    ''' <summary>
    ''' True only while the Load handler fills controls. The combo, radio and check box handlers
    ''' return early while it is set, so filling the controls triggers no grid reloads or date
    ''' changes.
    ''' </summary>
    Private isLoading As Boolean

    ''' <summary>
    ''' Eight letter-prefixed period labels. Their positions 0 to 7 are the indexes that
    ''' DatumiPrijedlog_Vrati handles, so their order must match its Select Case.
    ''' </summary>
    Private nizPerioda As String() = {
        "A. " + LR(473),
        "B. " + LR(471),
        "C. " + LR(2750),
        "D. " + LR(472),
        "E. " + LR(2753),
        "F. " + LR(2754),
        "G. " + LR(2752),
        "H. " + LR(2751)
    }

    ''' <summary>
    ''' Fills every control in a fixed order with isLoading set, then puts the first day of the
    ''' current month and today into the date fields. The period combo is left with no selection, so
    ''' the header dates come only from these two assignments.
    ''' </summary>
    Private Sub RMRealizacijaUpitna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetHourGlass(True)
        isLoading = True
        ' Taken before any grid is filled, so the saved value is the one the caller passed in.
        pocetniVS = myVS

        ' Namjestam resurse
        Resursi()

        ' Populiram sve što treba
        PopulateTriGrida()
        ' Default je 0 pa i nema potrebe to provjeravati...
        PopulateGridObrJedPrimalac(0)

        ' Default je 0 pa i nema potrebe to provjeravati...
        PopulateGridProizvUvoznik(0)

        PopulateCheckList()
        PopulateCboPeriodi()

        ' -----
        ' May0909 - cbo za izbor jedinice mjere
        ' -----
        PopulateCBOJM()

        ' Namjestam datume u zaglavlje.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        ' Both date editors receive short-date strings, not Date values, in the same way that
        ' cboPeriodi_SelectedIndexChanged later sets them.
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        isLoading = False
        SetHourGlass(False)
    End Sub

    Private Sub Help_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        ' Picks a help topic by warehouse type; any myVS value not listed here opens no help at
        ' all.
        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                HelpPoziv(121321)
            Case VrsteSkladista.MaloprodajnoSkladiste
                HelpPoziv(131522)
            Case VrsteSkladista.ProizvodnoSkladiste
                HelpPoziv(1415024)
        End Select
        ' Setting Cancel stops the form's default help-button behavior after the topic call.
        e.Cancel = True
    End Sub

    Private Sub Resursi()
        ' Ime forme...
        Me.Text = LR(1037)

        ' Ovdje provjera za profit
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            ' Users without the profit right cannot choose the first price option, so the
            ' selection moves to index 1 before the form is shown.
            rgCijene.Properties.Items(0).Enabled = False
            rgCijene.SelectedIndex = 1
        End If

        'Skladiste
        colSKL_ID.Caption = LR(181)
        colSKL_NAZIV.Caption = LR(1040)

        'Artikli Grupe
        colAGP_ID.Caption = "ID"
        colAGP_NAZIV.Caption = LR(341)
        colAGP_NAZIV2.Caption = LR(341) + "2"
        colAGP_KATEGORIJA.Caption = LR(1125)

        ' buttoni
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)

        ' Period
        GCPeriod.Text = LR(470)
        lblOdDatuma.Text = LR(568)
        lblDoDatuma.Text = LR(569)

        ' Grupiraj po
        GCGrupiranje.Text = LR(1698)

        ' Proizvodjaci
        col_ProizvodjacID.Caption = LR(181)
        col_ProizvodjacNaziv.Caption = LR(344)

        ' TipPartnera
        colP_TIPPARTNERA.Caption = LR(257)

        ' Obračunske JED
        colOJ_ID.Caption = "ID"
        colOJ_NAZIV.Caption = LR(932)

        ' rgSintAnalitika
        rgSintAnalitika.Properties.Items(0).Description = LR(614)
        rgSintAnalitika.Properties.Items(1).Description = LR(615)

        ' Dnevna obrada
        chkDnevnaObrada.Text = LR(1600)

        ' rgCijene
        rgCijene.Properties.Items(0).Description = LR(1081)
        rgCijene.Properties.Items(1).Description = LR(1215)
        rgCijene.Properties.Items(2).Description = LR(1216)

        ' rgProizvUvoznik
        rgProizvUvoznik.Properties.Items(0).Description = LR(344)
        rgProizvUvoznik.Properties.Items(1).Description = LR(1908)

        ' rgObrJedPrimalac
        rgObrJedPrimalac.Properties.Items(0).Description = LR(932)
        rgObrJedPrimalac.Properties.Items(1).Description = LR(686)

        ' Caption za grid
        GView.ViewCaption = LR(1040)
        gViewGrupe.ViewCaption = LR(341)
        GVProizvodjaci.ViewCaption = LR(344)
        GViewTipPartnera.ViewCaption = LR(257)
        gViewObrJed.ViewCaption = LR(932)
        lblJM.Text = LR(338)
        chkSvaSkladista.Text = LR(1599)
    End Sub

    ''' <summary>
    ''' Shared by both date editors; SelectAll is called late-bound on the sender so that typing
    ''' replaces the whole date.
    ''' </summary>
    Private Sub deDatumi_GotFocus(sender As Object, e As EventArgs) Handles deDodatuma.GotFocus, deOdDatuma.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Puni tri grida sa podacima.
    ''' </summary>
    ''' <remarks>May2017 - LINQ.</remarks>
    Private Sub PopulateTriGrida()
        ' Each of the three grids gets an extra string column colSelect, is bound, and then has
        ' all of its rows selected. This also runs again from chkSvaSkladista_CheckedChanged,
        ' which resets all three selections.
        Dim TBL As DataTable

        ' 1. Puni grid skladišta.
        TBL = classSklad.PopulateGridSklad(True, myVS).ToTable()
        ' May2018 - Dodajem checkboxSelect kolonu...
        TBL.Columns.Add("colSelect", System.Type.GetType("System.String"), "")
        ' -----
        GControl.DataSource = TBL
        ' All rows start selected. btnPrintaj_Click refuses to print unless at least one warehouse
        ' row and one group row remain selected.
        GView.SelectAll()

        ' 2. Puni grid artikli grupe.
        TBL = classArtikliKategorije.PopulateGridGrupeNaUpitnimRealizacijama()
        ' May2018 - Dodajem checkboxSelect kolonu...
        TBL.Columns.Add("colSelect", System.Type.GetType("System.String"), "")
        '  -----
        GCGrupe.DataSource = TBL
        gViewGrupe.SelectAll()

        ' 3. Puni grid tipPartnera.
        Dim PP As New classPolitike
        TBL = PP.PopulateGridTipPartneraLINQ()
        ' May2018 - Dodajem checkboxSelect kolonu...
        TBL.Columns.Add("colSelect", System.Type.GetType("System.String"), "")
        '  -----
        GCTipPartnera.DataSource = TBL
        GViewTipPartnera.SelectAll()
    End Sub

    ''' <summary>
    ''' ulaz: 0 - obrJed, 1 - primaoci
    ''' </summary>
    ''' <param name="ulaz"></param>
    ''' <remarks></remarks>
    Private Sub PopulateGridObrJedPrimalac(ByVal ulaz As Byte)
        ' Any ulaz other than 0 binds the recipient list to the same grid. btnPrintaj_Click reads
        ' OJ_PLUKASE from whichever table is bound, so both sources need that column.
        If ulaz = 0 Then
            Dim TBL As DataTable

            TBL = classObrJed.PopulateObrJedGrid_LINQ()
            ' May2018 - Dodajem checkboxSelect kolonu...
            TBL.Columns.Add("colSelect", System.Type.GetType("System.String"), "")
            '  -----
            GCObrJed.DataSource = TBL
            ' Captions are set here as well as in Resursi, so that they follow the current source
            ' after every switch.
            gViewObrJed.ViewCaption = LR(932)
            colOJ_NAZIV.Caption = LR(932)
        Else
            Dim TBL As DataTable

            TBL = classServisiRM.ListaPrimalaca
            ' May2018 - Dodajem checkboxSelect kolonu...
            TBL.Columns.Add("colSelect", System.Type.GetType("System.String"), "")
            '  -----
            GCObrJed.DataSource = TBL
            gViewObrJed.ViewCaption = LR(686)
            colOJ_NAZIV.Caption = LR(686)
        End If
        ' Selecting all rows after every rebind means that switching the source also resets the
        ' user's selection.
        gViewObrJed.SelectAll()
    End Sub

    ''' <summary>
    ''' ulaz: 0 - proizvodjaci, 1 - uvoznici
    ''' </summary>
    ''' <param name="ulaz"></param>
    ''' <remarks></remarks>
    Private Sub PopulateGridProizvUvoznik(ByVal ulaz As Byte)
        ' Any ulaz other than 0 binds importers to the same grid. The print step reads P_PLUKASE
        ' from whichever table is bound, so both sources need that column.
        If ulaz = 0 Then
            ' 2.1. Puni grid proizvodjaca
            Dim TBL As DataTable

            TBL = classArtikal.PopulateProizvodjaceLINQ()
            ' May2018 - Dodajem checkboxSelect kolonu...
            TBL.Columns.Add("colSelect", System.Type.GetType("System.String"), "")
            '  -----
            GCProizvodjaci.DataSource = TBL
            GVProizvodjaci.ViewCaption = LR(344)
            col_ProizvodjacNaziv.Caption = LR(344)
        Else
            ' 2.2. Puni grid uvoznici
            Dim TBL As DataTable

            TBL = classArtikal.PopulateUvoznikeLINQ()
            ' May2018 - Dodajem checkboxSelect kolonu...
            TBL.Columns.Add("colSelect", System.Type.GetType("System.String"), "")
            '  -----
            GCProizvodjaci.DataSource = TBL
            GVProizvodjaci.ViewCaption = LR(1908)
            col_ProizvodjacNaziv.Caption = LR(1908)
        End If

        ' As with the other switchable grid, every rebind ends with all rows selected.
        GVProizvodjaci.SelectAll()
    End Sub

    ''' <summary>
    '''  Punim clanove ComboBoxa
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PopulateCboPeriodi()
        ' Clearing first keeps the list at exactly eight entries if this runs again.
        cboPeriodi.Properties.Items.Clear()

        For Each period As String In nizPerioda
            cboPeriodi.Properties.Items.Add(period)
        Next
    End Sub

    ''' <summary>
    ''' Builds a small lookup table in which VM is the Int16 value passed to the report and DM is
    ''' the text shown. The values run from 0 to 4.
    ''' </summary>
    Private Sub PopulateCBOJM()
        Dim TBL As New DataTable
        Dim R As DataRow

        TBL.Columns.Add("VM", Type.GetType("System.Int16"))
        TBL.Columns.Add("DM", Type.GetType("System.String"))

        R = TBL.NewRow
        R("VM") = 0
        R("DM") = LR(2977)
        TBL.Rows.Add(R)

        R = TBL.NewRow
        R("VM") = 1
        R("DM") = LR(778) + " " + LR(783)
        TBL.Rows.Add(R)

        R = TBL.NewRow
        R("VM") = 2
        R("DM") = LR(824) + " " + LR(783)
        TBL.Rows.Add(R)

        R = TBL.NewRow
        R("VM") = 3
        R("DM") = LR(1779)
        TBL.Rows.Add(R)

        R = TBL.NewRow
        R("VM") = 4
        R("DM") = LR(2037)
        TBL.Rows.Add(R)

        ' -----
        cboJM.Properties.DataSource = TBL
        cboJM.Properties.ValueMember = "VM"
        cboJM.Properties.DisplayMember = "DM"
        ' Only DM is added as a drop-down column, so VM stays hidden. The EditValue set afterwards
        ' is a Short, which matches the Int16 VM column and picks the first row.
        Dim Kolona As New LookUpColumnInfo("DM", "DM", 100)
        cboJM.Properties.Columns.Add(Kolona)
        ' -----
        cboJM.EditValue = CShort(0)
        ' -----
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        ' The index is read before the isLoading check, but it is used only after load has
        ' finished.
        Dim periodIndex As Integer = cboPeriodi.SelectedIndex

        If isLoading = True Then Exit Sub

        ' Both ends come from the same index. For example, choosing the third entry (index 2) in
        ' the first month of a year gives the first to the last day of the twelfth month of the
        ' previous year.
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(periodIndex, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(periodIndex, 1), DateFormat.ShortDate)

        btnPrintaj.Focus()
    End Sub

    ''' <summary>
    ''' Funkcija koja vraca datum kako u slucaju start datuma intervala, tako i u slucaju END datuma.
    ''' Koji = 0 -> start datum intervala
    ''' Koji = 1 -> end datum intervala
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(MyIndex As Integer, Koji As Integer) As Date
        ' Works out both ends of the interval on every call and returns one of them. An index
        ' outside 0 to 7 matches no case, so it returns the default Date value.
        Dim ShortYear As Integer = Year(Now)
        Dim ShortMonth As Integer = Month(Now)
        Dim MyReturn As Date
        Dim MyDate As Date, MyDate2 As Date
        ' -----

        Select Case MyIndex
            Case 0
                ' Tekuci mjesec
                MyDate = FormatDateTime("1/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                ' Month length comes from a fixed table. February gets 29 whenever the year is
                ' divisible by 4.
                Select Case ShortMonth
                    Case 4, 6, 9, 11
                        MyDate2 = FormatDateTime("30/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                    Case 2
                        If ShortYear Mod 4 = 0 Then
                            MyDate2 = FormatDateTime("29/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                        Else
                            MyDate2 = FormatDateTime("28/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                        End If
                    Case Else
                        MyDate2 = FormatDateTime("31/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                End Select
            Case 1
                ' Tekuca godina
                MyDate = CDate("01/01/" & Year(Now))
                MyDate = FormatDateTime(MyDate, DateFormat.ShortDate)
                MyDate2 = FormatDateTime(Now, DateFormat.ShortDate)
            Case 2
                ' Prosli mjesec
                If ShortMonth = 1 Then
                    ShortMonth = 12
                    ShortYear = ShortYear - 1
                Else
                    ShortMonth = ShortMonth - 1
                End If
                MyDate = FormatDateTime("1/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                Select Case ShortMonth
                    Case 4, 6, 9, 11
                        MyDate2 = FormatDateTime("30/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                    Case 2
                        If ShortYear Mod 4 = 0 Then
                            MyDate2 = FormatDateTime("29/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                        Else
                            MyDate2 = FormatDateTime("28/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                        End If
                    Case Else
                        MyDate2 = FormatDateTime("31/" & ShortMonth & "/" & ShortYear, DateFormat.ShortDate)
                End Select
            Case 3
                ' Proslu godinu
                MyDate = FormatDateTime("1/1/" & ShortYear - 1, DateFormat.ShortDate)
                MyDate2 = FormatDateTime("31/12/" & ShortYear - 1, DateFormat.ShortDate)
            Case 4
                ' Od pocetka postojanja firme do danas
                MyDate = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                MyDate2 = FormatDateTime(Now, DateFormat.ShortDate)
            Case 5
                'Od pocetka postojanja firme do kraja prosle godine
                MyDate = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                MyDate2 = FormatDateTime("31/12/" & ShortYear - 1, DateFormat.ShortDate)
            Case 6
                ' Tekuci kvartal u tekucoj godini
                Select Case ShortMonth
                    Case 1, 2, 3
                        MyDate = FormatDateTime("1/1/" & ShortYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("31/3/" & ShortYear, DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyDate = FormatDateTime("1/4/" & ShortYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("30/6/" & ShortYear, DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyDate = FormatDateTime("1/7/" & ShortYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("30/9/" & ShortYear, DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyDate = FormatDateTime("1/10/" & ShortYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("31/12/" & ShortYear, DateFormat.ShortDate)
                End Select
            Case 7
                ' Prosli kvartal u tekucoj godini
                Select Case ShortMonth
                    Case 1, 2, 3
                        MyDate = FormatDateTime("1/10/" & ShortYear - 1, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("31/12/" & ShortYear - 1, DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyDate = FormatDateTime("1/1/" & ShortYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("31/3/" & ShortYear, DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyDate = FormatDateTime("1/4/" & ShortYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("30/6/" & ShortYear, DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyDate = FormatDateTime("1/7/" & ShortYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("30/9/" & ShortYear, DateFormat.ShortDate)
                End Select
        End Select

        ' -----

        If Koji = 0 Then
            MyReturn = MyDate
        Else
            MyReturn = MyDate2
        End If
        ' -----
        DatumiPrijedlog_Vrati = MyReturn
    End Function

    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GControl.ProcessGridKey, GCProizvodjaci.ProcessGridKey, GCTipPartnera.ProcessGridKey, GCObrJed.ProcessGridKey, GCGrupe.ProcessGridKey
        ' Shared by all five grids. Enter is turned into a Tab keystroke and marked handled, so
        ' focus moves to the next control instead of the grid acting on Enter.
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Punim listu za grupiranje
    ''' </summary>
    Private Sub PopulateCheckList()
        ' Creates exactly five items, indexes 0 to 4. Each value is a qualified column name that
        ' goes into the grouping key, and the first three start checked. btnDole_Click and both
        ' radio handlers rely on this count of five.
        Dim MyIndex As Int16 = 0
        Dim Element As DevExpress.XtraEditors.Controls.CheckedListBoxItem

        While (MyIndex <= 4)
            Element = New DevExpress.XtraEditors.Controls.CheckedListBoxItem
            Select Case MyIndex
                Case 0
                    Element.Value = "dbo.tblRMZag.RMZ_SKLADISTE"
                    Element.Description = LR(1040)
                    Element.CheckState = CheckState.Checked
                Case 1
                    Element.Value = "dbo.tblArtikli.ART_GRUPA"
                    Element.Description = LR(341)
                    Element.CheckState = CheckState.Checked
                Case 2
                    Element.Value = "dbo.tblRMZag.RMZ_OBRJED"
                    Element.Description = LR(932)
                    Element.CheckState = CheckState.Checked
                Case 3
                    Element.Value = "dbo.tblArtikli.ART_PROIZVID"
                    Element.Description = LR(344)
                    Element.CheckState = CheckState.Unchecked
                ' Case Else is reached only for index 4, because the loop stops there.
                Case Else
                    Element.Value = "dbo.tblPartneri.P_TIPPARTNERA"
                    Element.Description = LR(257)
                    Element.CheckState = CheckState.Unchecked
            End Select
            ' Items are never disabled here, so the user can check or uncheck any of them.
            Element.Enabled = True
            CheckLista.Items.Add(Element)
            MyIndex = MyIndex + 1
        End While
    End Sub

    Private Sub btnGore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGore.Click
        Dim MyItem As Object = CheckLista.SelectedItem
        Dim MyIndex As Integer = CheckLista.SelectedIndex
        ' The first item cannot move up. The same item object is removed and inserted one place
        ' higher, so its check state and value move with it, and the selection follows it.
        If MyIndex <> 0 Then
            CheckLista.Items.RemoveAt(MyIndex)
            CheckLista.Items.Insert(MyIndex - 1, MyItem)
            CheckLista.SelectedIndex = MyIndex - 1
        End If
    End Sub

    Private Sub btnDole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDole.Click
        Dim MyItem As Object = CheckLista.SelectedItem
        Dim MyIndex As Integer = CheckLista.SelectedIndex
        ' 4 is the last index of the five items, so the bottom item cannot move down.
        If MyIndex <> 4 Then
            CheckLista.Items.RemoveAt(MyIndex)
            CheckLista.Items.Insert(MyIndex + 1, MyItem)
            CheckLista.SelectedIndex = MyIndex + 1
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    ''' <summary>Procedura koja prerouteuje pozive za printanje</summary>
    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintaj.Click
        ' The warehouse and group grids must each keep at least one selected row. The other three
        ' grids only complain when their table has rows, so an empty list does not block printing.
        ' The first failed check warns the user, focuses that grid and stops.
        Dim MyCount As Integer
        ' -----
        MyCount = gViewGrupe.SelectedRowsCount
        ' -----
        If MyCount = 0 Then
            WarningMessage(LR(175) & " - " & gViewGrupe.ViewCaption)
            GCGrupe.Focus()
            GCGrupe.Select()
            Exit Sub
        End If
        ' -----
        MyCount = GView.SelectedRowsCount
        If MyCount = 0 Then
            WarningMessage(LR(175) & " - " & GView.ViewCaption)
            GControl.Focus()
            GControl.Select()
            Exit Sub
        End If
        MyCount = GVProizvodjaci.SelectedRowsCount
        If MyCount = 0 Then
            If CType(GCProizvodjaci.DataSource, DataTable).Rows.Count > 0 Then
                WarningMessage(LR(175) & " - " & GVProizvodjaci.ViewCaption)
                GCProizvodjaci.Focus()
                GCProizvodjaci.Select()
                Exit Sub
            End If
        End If
        MyCount = GViewTipPartnera.SelectedRowsCount
        If MyCount = 0 Then
            If CType(GCTipPartnera.DataSource, DataTable).Rows.Count > 0 Then
                WarningMessage(LR(175) & " - " & GViewTipPartnera.ViewCaption)
                GCTipPartnera.Focus()
                GCTipPartnera.Select()
                Exit Sub
            End If
        End If
        MyCount = gViewObrJed.SelectedRowsCount
        If MyCount = 0 Then
            If CType(GCObrJed.DataSource, DataTable).Rows.Count > 0 Then
                WarningMessage(LR(175) & " - " & gViewObrJed.ViewCaption)
                GCObrJed.Focus()
                GCObrJed.Select()
                Exit Sub
            End If
        End If
        ' -----
        ' -----
        SetHourGlass(True)
        ' -----
        Dim NImena As String = String.Empty, MySBExt As New System.Text.StringBuilder, MySBExtKEY As String = String.Empty
        Dim LRow As DataRow, Elem As DataRow
        Dim MyDS As New DataSet("Source")
        ' -----
        ' tblSklad 
        Dim TBLSklad As New DataTable("tblSklad")
        TBLSklad.Columns.Add("SKL_ID", Type.GetType("System.Int16"))
        ' -----
        ' tblArtGrupe
        Dim TBleArtGrupe As DataTable
        TBleArtGrupe = New DataTable("tblArtGrupe")
        TBleArtGrupe.Columns.Add("AGP_ID", Type.GetType("System.Int32"))
        ' -----
        ' Proizvodjaci ili Uvoznici
        Dim TBLProizvUvoznik As DataTable
        ' -----
        ' tipPartnera
        Dim TBLDates As DataTable
        ' -----
        Dim TBLObrJedPrimalac As DataTable
        ' -----

        ' Skladišta
        ' -----
        For MyReduce As Integer = 0 To GView.RowCount - 1
            LRow = GView.GetDataRow(MyReduce)
            If GView.IsRowSelected(MyReduce) = True Then
                Elem = TBLSklad.NewRow
                Elem.Item(0) = LRow("SKL_ID")
                TBLSklad.Rows.Add(Elem)
            End If
        Next
        MyDS.Tables.Add(TBLSklad)
        ' -----

        ' GRUPE
        '  -----
        For MyReduce As Integer = 0 To gViewGrupe.RowCount - 1
            LRow = gViewGrupe.GetDataRow(MyReduce)
            If gViewGrupe.IsRowSelected(MyReduce) = True Then
                Elem = TBleArtGrupe.NewRow
                Elem.Item(0) = LRow("AGP_ID")
                TBleArtGrupe.Rows.Add(Elem)
            End If
        Next
        MyDS.Tables.Add(TBleArtGrupe)
        ' -----
        If (GCTipPartnera.DataSource.Rows.Count > GViewTipPartnera.SelectedRowsCount) Then
            ' TipPartnera
            ' -----
            TBLDates = New DataTable("TipPartnera")
            TBLDates.Columns.Add("TipPart", Type.GetType("System.String"))
            ' -----
            For MyReduce As Integer = 0 To GViewTipPartnera.RowCount - 1
                LRow = GViewTipPartnera.GetDataRow(MyReduce)
                If GViewTipPartnera.IsRowSelected(MyReduce) = True Then
                    If MySBExt.Length = 0 Then
                        MySBExt.Append(LRow("P_TIPPARTNERA"))
                    Else
                        MySBExt.Append("|" & LRow("P_TIPPARTNERA"))
                    End If
                End If
            Next
            MySBExtKEY = MySBExt.ToString

            'Primjena sifrarnika
            MySBExtKEY = EncryptString(MySBExtKEY, NImena)
            MySBExtKEY = NImena & MySBExtKEY

            Elem = TBLDates.NewRow
            Elem.Item(0) = MySBExtKEY
            TBLDates.Rows.Add(Elem)
            MyDS.Tables.Add(TBLDates)
        End If
        ' -----
        If (GCProizvodjaci.DataSource.Rows.Count > GVProizvodjaci.SelectedRowsCount) Then
            TBLProizvUvoznik = New DataTable
            ' -----
            If rgProizvUvoznik.SelectedIndex = 0 Then
                TBLProizvUvoznik.TableName = "Proizvodjaci"
            Else
                TBLProizvUvoznik.TableName = "Uvoznici"
            End If
            TBLProizvUvoznik.Columns.Add("PLU", Type.GetType("System.Int32"))
            For MyReduce As Integer = 0 To GVProizvodjaci.RowCount - 1
                LRow = GVProizvodjaci.GetDataRow(MyReduce)
                If GVProizvodjaci.IsRowSelected(MyReduce) = True Then
                    Elem = TBLProizvUvoznik.NewRow
                    ' The key comes from P_PLUKASE, whichever of the two sources is bound.
                    Elem.Item(0) = LRow("P_PLUKASE")
                    TBLProizvUvoznik.Rows.Add(Elem)
                End If
            Next
            MyDS.Tables.Add(TBLProizvUvoznik)
        End If

        ' The same pattern as above: the ObrJed or Primaoci table holds OJ_PLUKASE of the selected
        ' rows and is added only when the selection is partial.
        If (GCObrJed.DataSource.Rows.Count > gViewObrJed.SelectedRowsCount) Then
            TBLObrJedPrimalac = New DataTable
            ' -----
            If rgObrJedPrimalac.SelectedIndex = 0 Then
                TBLObrJedPrimalac.TableName = "ObrJed"
            Else
                TBLObrJedPrimalac.TableName = "Primaoci"
            End If
            TBLObrJedPrimalac.Columns.Add("OJ_PLU", Type.GetType("System.Int32"))
            For MyReduce As Integer = 0 To gViewObrJed.RowCount - 1
                LRow = gViewObrJed.GetDataRow(MyReduce)
                If gViewObrJed.IsRowSelected(MyReduce) = True Then
                    Elem = TBLObrJedPrimalac.NewRow
                    Elem.Item(0) = LRow("OJ_PLUKASE")
                    TBLObrJedPrimalac.Rows.Add(Elem)
                End If
            Next
            MyDS.Tables.Add(TBLObrJedPrimalac)
        End If

        ' Grupiranje
        ' -----
        MySBExtKEY = String.Empty
        For MyReduce As Integer = 0 To CheckLista.Items.Count - 1
            If CheckLista.Items(MyReduce).CheckState = CheckState.Checked Then
                If String.IsNullOrEmpty(MySBExtKEY) Then
                    MySBExtKEY = CheckLista.Items(MyReduce).Value
                Else
                    MySBExtKEY = $"{MySBExtKEY}|{CheckLista.Items(MyReduce).Value}"
                End If
            End If
        Next
        ' -----

        ' Prikaz cijena
        ' -----
        Dim MyPrikazCijena As Int16 = rgCijene.EditValue

        ' Poziv report-a
        ' -----
        Dim MyReport As New RMRealizacijaReport(MyDS, MySBExtKEY, MyPrikazCijena, deOdDatuma.EditValue, deDodatuma.EditValue, chkDnevnaObrada.Checked, rgSintAnalitika.SelectedIndex, rgProizvUvoznik.SelectedIndex, rgObrJedPrimalac.SelectedIndex, cboJM.EditValue)
        Dim MyPrinterTool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(MyReport, False)
        MyPrinterTool.ShowRibbonPreview()
    End Sub

    ''' <summary>
    ''' Checking the box sets myVS to 0, clearing it restores the type the form was opened with; both
    ''' reload all three grids, which resets their selection to all rows.
    ''' </summary>
    Private Sub chkSvaSkladista_CheckedChanged(sender As Object, e As EventArgs) Handles chkSvaSkladista.CheckedChanged
        ' Ignored during load, where isLoading is set.
        If isLoading Then Exit Sub

        If chkSvaSkladista.Checked Then
            myVS = 0
        Else
            myVS = pocetniVS
        End If

        ' Ponovo punim grid
        PopulateTriGrida()
    End Sub

    ''' <summary>
    ''' Reloads the producer or importer grid, then renames the matching grouping item so that the
    ''' key uses the column for the list now shown.
    ''' </summary>
    Private Sub rgProizvUvoznik_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgProizvUvoznik.SelectedIndexChanged
        If isLoading = True Then Exit Sub

        PopulateGridProizvUvoznik(CByte(rgProizvUvoznik.SelectedIndex))

        ' (redjanje po)
        Dim newIntegerShort As Int16
        Dim Provjera As String
        Dim tblArtikli_ART_UVOZNIK = "dbo.tblArtikli.ART_UVOZNIK"
        Dim tblArtikli_ART_PROIZVID = "dbo.tblArtikli.ART_PROIZVID"

        ' Looks for the item that holds the other choice's column. Choosing producers (0) finds
        ' ART_UVOZNIK and replaces it with ART_PROIZVID; choosing importers does the reverse. Only
        ' Value and Description change, so the item keeps its position and check state.
        Provjera = tblArtikli_ART_UVOZNIK
        If rgProizvUvoznik.SelectedIndex = 1 Then Provjera = tblArtikli_ART_PROIZVID

        For newIntegerShort = 0 To 4
            ' The comparison ignores case. If no item matches, the list is left as it is.
            If String.Compare(CheckLista.Items(newIntegerShort).Value, Provjera, True) = 0 Then
                If rgProizvUvoznik.SelectedIndex = 0 Then
                    CheckLista.Items(newIntegerShort).Value = tblArtikli_ART_PROIZVID
                    CheckLista.Items(newIntegerShort).Description = LR(344)
                Else
                    CheckLista.Items(newIntegerShort).Value = tblArtikli_ART_UVOZNIK
                    CheckLista.Items(newIntegerShort).Description = LR(1908)
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reloads the accounting unit or recipient grid, then renames the matching grouping item in
    ''' the same way as the producer switch.
    ''' </summary>
    Private Sub rgObrJedPrimalac_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgObrJedPrimalac.SelectedIndexChanged
        If isLoading = True Then Exit Sub

        PopulateGridObrJedPrimalac(CByte(rgObrJedPrimalac.SelectedIndex))

        ' (redjanje po)
        Dim newIntegerShort As Int16
        Dim Provjera As String
        Dim tblRMZ_PRIMALAC = "dbo.tblRMZag.RMZ_PRIMALAC"
        Dim tblRMZ_OBRJED = "dbo.tblRMZag.RMZ_OBRJED"

        ' Choosing accounting units (0) finds RMZ_PRIMALAC and replaces it with RMZ_OBRJED;
        ' choosing recipients swaps RMZ_OBRJED for RMZ_PRIMALAC. The item keeps its place in the
        ' list and its check state.
        Provjera = tblRMZ_PRIMALAC
        If rgObrJedPrimalac.SelectedIndex = 1 Then Provjera = tblRMZ_OBRJED

        For newIntegerShort = 0 To 4
            If String.Compare(CheckLista.Items(newIntegerShort).Value, Provjera, True) = 0 Then
                If rgObrJedPrimalac.SelectedIndex = 0 Then
                    CheckLista.Items(newIntegerShort).Value = tblRMZ_OBRJED
                    CheckLista.Items(newIntegerShort).Description = LR(932)
                Else
                    CheckLista.Items(newIntegerShort).Value = tblRMZ_PRIMALAC
                    CheckLista.Items(newIntegerShort).Description = LR(686)
                End If
                Exit For
            End If
        Next
    End Sub
End Class
