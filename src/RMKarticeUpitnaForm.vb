' Collects criteria for an RMKartice report and opens it in a ribbon preview. The criteria are
' check-marked rows from the articles grid and the warehouses grid, a date range, the rgVrsta
' choice and two check boxes. On Load both grids are filled with every row checked, and the period
' combo is filled. The dates default to the first of the current month through today, and
' isLoading stays True until all of that is done. Picking a period later rewrites both dates
' through DatumiPrijedlog_Vrati. myFU and myVS are read during Load, so the caller must set them
' before the form is shown.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Public Class RMKarticeUpitnaForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Deklaracije"
    ''' <summary>
    ''' Passed to classSklad.PopulateGridSklad only when myFU is False; otherwise it is not read.
    ''' </summary>
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' When True, Resursi uses another title and hides ceGrupaPoSkladistu. The warehouse grid then
    ''' gets one built-in row instead of loaded data.
    ''' </summary>
    Friend myFU As Boolean = False
    ''' <summary>
    ''' Starts True and is cleared at the end of Load, so cboPeriodi_SelectedIndexChanged ignores
    ''' any change raised while the form is being set up.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Check-mark selection on the articles grid; Printaj reads its SelectedCount and
    ''' GetSelectedRow to build the article list.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    Private selektiranSklad As GridCheckMarkSelection
    ''' <summary>
    ''' The array position becomes the combo index, and DatumiPrijedlog_Vrati maps indexes 0 to 7 to
    ''' ranges, so this order must match its Select Case.
    ''' </summary>
    Private nizPerioda() As String = New String() {"A. " & LR(473), "B. " & LR(471), "C. " & LR(2750), _
                                                   "D. " & LR(472), "E. " & LR(2753), "F. " & LR(2754), _
                                                   "G. " & LR(2752), "H. " & LR(2751)}
#End Region

    ''' <summary>
    ''' Cancelling the event stops the form's built-in help mode after the help topic has been
    ''' opened.
    ''' </summary>
    Private Sub RMKarticeUpitnaForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(121305)
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Hourglass and isLoading wrap the whole setup; the grids must be populated before Printaj can
    ''' use the selection objects.
    ''' </summary>
    Private Sub RMKarticeUpitnaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SetHourGlass(True)
        Me.isLoading = True
        Call Resursi()

        Call PopulateGridArtikala()
        Call PopulateGridSkladista()
        Call PopulateCboPeriodi()

        ' Builds a "day-month-year" string for day 1 of the current month, e.g. month 3 gives
        ' "1-3-" plus the year, which CDate parses under the current culture.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        Call SetHourGlass(False)
        ' Cleared last so the combo handler only reacts to user choices after setup.
        Me.isLoading = False
    End Sub

    ''' <summary>
    ''' Sets every caption from LR resource numbers; the myFU branch also decides the title and
    ''' whether grouping by warehouse is offered.
    ''' </summary>
    Private Sub Resursi()
        If Me.myFU = False Then
            Me.Text = LR(1604)
        Else
            Me.Text = LR(603)
            ' Hidden in myFU mode, but Printaj still passes its Checked value to the report.
            Me.ceGrupaPoSkladistu.Visible = False
        End If

        colART_SIFRA.Caption = LR(181)
        colART_NAZIV.Caption = LR(1118)
        colAGP_NAZIV.Caption = LR(341)
        ceGrupaPoSkladistu.Text = LR(2251)

        colSKL_ID.Caption = LR(181)
        colSKL_NAZIV.Caption = LR(1040)

        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)

        GCPeriod.Text = LR(470)
        lblOdDatuma.Text = LR(568)
        lblDoDatuma.Text = LR(569)

        ceDnevnaObrada.Text = LR(1600)

        GCVrsta.Text = LR(1603)
        rgVrsta.Properties.Items(0).Description = LR(614)
        rgVrsta.Properties.Items(1).Description = LR(615)
    End Sub

#Region "Populate Controls"
    ''' <summary>
    ''' The articles source is later cast to DataTable, so PopulateArtikalaGridZaKartice_LINQ must
    ''' return a DataTable here.
    ''' </summary>
    Private Sub PopulateGridArtikala()
        GCArtikli.DataSource = classArtikal.PopulateArtikalaGridZaKartice_LINQ()

        selektiranO = New GridCheckMarkSelection(Me.gViewArtikli, False)
        selektiranO.CheckMarkColumn.VisibleIndex = 0
        selektiranO.CheckMarkColumn.Width = 30
        selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False

        ' Checks every row by index, from 0 to the table's row count minus 1, so by default the
        ' report covers all articles.
        Dim i As Integer
        For i = 0 To CType(GCArtikli.DataSource, DataTable).Rows.Count - 1 Step 1
            ' SELECT ALL
            selektiranO.SelectRow(i, True)
        Next i
    End Sub

    Private Sub PopulateGridSkladista()
        ' Only used by the myFU branch; the normal branch binds the loaded data instead.
        Dim dtS As New DataTable("Sklad")

        If Me.myFU = False Then
            Call SetHourGlass(True)
            ' Here the source is cast to DataView in the loop below, unlike the articles grid, so
            ' PopulateGridSklad must return a DataView.
            GCSkladista.DataSource = classSklad.PopulateGridSklad(True, myVS)

            selektiranSklad = New GridCheckMarkSelection(gvSkladista, False)
            selektiranSklad.CheckMarkColumn.VisibleIndex = 0
            selektiranSklad.CheckMarkColumn.Width = 30
            selektiranSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektiranSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektiranSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False

            Dim i As Integer
            ' Checks every warehouse row so all warehouses are selected by default.
            For i = 0 To CType(GCSkladista.DataSource, DataView).Count - 1 Step 1
                ' SELECTALL
                selektiranSklad.SelectRow(i, True)
            Next i

            Call SetHourGlass(False)
        Else
            ' Column names match colSKL_ID and colSKL_NAZIV so the grid shows the single row like
            ' loaded data; SKL_ID is Short as in the warehouse data.
            dtS.Columns.Add("SKL_ID", GetType(Short))
            dtS.Columns.Add("SKL_NAZIV", GetType(String))

            Dim drow As DataRow = dtS.NewRow
            ' The only warehouse in myFU mode is id 1, so Printaj sends "1" as the warehouse list.
            drow.Item("SKL_ID") = 1
            drow.Item("SKL_NAZIV") = LR(1490)

            dtS.Rows.Add(drow)

            GCSkladista.DataSource = dtS

            selektiranSklad = New GridCheckMarkSelection(gvSkladista, False)
            selektiranSklad.CheckMarkColumn.VisibleIndex = 0
            selektiranSklad.CheckMarkColumn.Width = 30
            selektiranSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektiranSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektiranSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False

            ' Checks the one built-in row so Printaj's warehouse count check passes without user
            ' action.
            Dim i As Integer
            For i = 0 To CType(GCSkladista.DataSource, DataTable).Rows.Count - 1 Step 1
                ' SELECTALL
                selektiranSklad.SelectRow(i, True)
            Next i
        End If
    End Sub
#End Region

#Region "Buttons"
    Private Sub btnOtkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkazi.Click
        Call Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Call Printaj()
    End Sub

    ''' <summary>
    ''' Checks both selections, then joins the ART_POS_PLUKASE values and the SKL_ID values into
    ''' comma lists and passes them with the dates and options to RMKartice.
    ''' </summary>
    Private Sub Printaj()
        Dim selectedRowCount As Integer
        Dim drSelektiranO As DataRow

        selectedRowCount = selektiranO.SelectedCount

        ' Articles are checked before warehouses; each failure warns with LR(175) plus the caption
        ' of the missing list and prints nothing.
        If selectedRowCount = 0 Then
            Call WarningMessage(LR(175) & vbCrLf & LR(452))
            Exit Sub
        Else
            selectedRowCount = selektiranSklad.SelectedCount
            If selectedRowCount = 0 Then
                Call WarningMessage(LR(175) & vbCrLf & LR(1040))
                Exit Sub
            End If
        End If

        Call SetHourGlass(True)

        Dim myPosPlu As String = String.Empty
        Dim sb As New Text.StringBuilder

        ' A comma goes only before values after the first, e.g. selected rows with 10, 12 and 15
        ' give "10,12,15".
        For i = 0 To selektiranO.SelectedCount - 1 Step 1
            ' Selected rows are DataRowView for both a DataTable and a DataView source, so .Row
            ' gives the underlying DataRow.
            drSelektiranO = CType(selektiranO.GetSelectedRow(i), DataRowView).Row
            If sb.Length = 0 Then
                sb.Append(drSelektiranO.Item("ART_POS_PLUKASE"))
            Else
                sb.Append("," & drSelektiranO.Item("ART_POS_PLUKASE"))
            End If
        Next i
        myPosPlu = sb.ToString

        Dim mySklID As String = String.Empty
        ' The same builder is reused for warehouses, so it must be cleared or the article list
        ' would prefix the ids.
        sb.Clear()

        For i = 0 To selektiranSklad.SelectedCount - 1 Step 1
            drSelektiranO = CType(selektiranSklad.GetSelectedRow(i), DataRowView).Row
            If sb.Length = 0 Then
                sb.Append(drSelektiranO.Item("SKL_ID"))
            Else
                sb.Append("," & drSelektiranO.Item("SKL_ID"))
            End If
        Next i
        mySklID = sb.ToString

        ' The dates go as the editors' raw EditValue. rgVrsta.SelectedIndex is 0 or 1 for the two
        ' described choices.
        Dim myReport As New RMKartice(myPosPlu, mySklID, deOdDatuma.EditValue, deDodatuma.EditValue, rgVrsta.SelectedIndex, ceDnevnaObrada.Checked, ceGrupaPoSkladistu.Checked)
        ' The second argument is passed as False. The hourglass is reset only after the preview
        ' call returns.
        Dim pt As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
        pt.ShowRibbonPreview()
        Call SetHourGlass(False)
    End Sub
#End Region

#Region "Periods"
    Private Sub PopulateCboPeriodi()
        ' Clearing first keeps the combo from doubling its items if this runs again.
        cboPeriodi.Properties.Items.Clear()

        Dim s As String
        For Each s In nizPerioda
            cboPeriodi.Properties.Items.Add(s)
        Next s
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Me.isLoading Then
            Exit Sub
        End If

        ' The combo index is used directly as MyIndex, which relies on nizPerioda order.
        Dim myIdx As Integer = cboPeriodi.SelectedIndex

        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIdx, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIdx, 1), DateFormat.ShortDate)
        ' Moves focus to the print button so the user can confirm the new range at once.
        Call btnPrintaj.Focus()
    End Sub

    ''' <summary>
    ''' Computes a range from Now for period MyIndex; Koji 0 returns its start, any other value its
    ''' end. An index outside 0 to 7 leaves both unset and returns the default Date. Date strings
    ''' are written day first and parsed by CDate under the current culture.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim myOd As Date
        Dim myDo As Date
        Dim myRez As Date

        Dim yarR As Integer = Year(Now)
        Dim monR As Integer = Month(Now)

        ' Current month: the end day comes from the month number, e.g. month 4 gives day 30.
        ' February gets 29 when the year divides by 4.
        Select Case MyIndex
            Case 0
                ' *** Mjesec
                myOd = FormatDateTime(CDate("1/" & monR & "/" & yarR), DateFormat.ShortDate)

                Select Case monR
                    Case 4, 6, 9, 11
                        ' *** 30 dana
                        myDo = FormatDateTime(CDate("30/" & monR & "/" & yarR), DateFormat.ShortDate)
                    Case 2
                        ' *** 28/29 dana
                        If yarR Mod 4 = 0 Then
                            ' *** 29 dana
                            myDo = FormatDateTime(CDate("29/" & monR & "/" & yarR), DateFormat.ShortDate)
                        Else
                            ' *** 28 dana
                            myDo = FormatDateTime(CDate("28/" & monR & "/" & yarR), DateFormat.ShortDate)
                        End If
                    Case Else
                        ' *** 31 dan
                        myDo = FormatDateTime(CDate("31/" & monR & "/" & yarR), DateFormat.ShortDate)
                End Select
            ' From 1 January of this year to today.
            Case 1
                ' *** godina
                myOd = "01/01/" & Year(Now)
                myOd = FormatDateTime(myOd, DateFormat.ShortDate)
                myDo = FormatDateTime(Now, DateFormat.ShortDate)
            ' Previous month; January wraps to month 12 of the previous year, whose end day is 31.
            Case 2
                ' *** prosli mjesec
                If monR = 1 Then
                    monR = 12
                    yarR = yarR - 1
                Else
                    monR = monR - 1
                End If

                myOd = FormatDateTime(CDate("1/" & monR & "/" & yarR), DateFormat.ShortDate)
                Select Case monR
                    Case 4, 6, 9, 11
                        ' *** 30 dana
                        myDo = FormatDateTime(CDate("30/" & monR & "/" & yarR), DateFormat.ShortDate)
                    Case 2
                        ' *** 28/29 dana
                        If yarR Mod 4 = 0 Then
                            ' *** 29 dana
                            myDo = FormatDateTime(CDate("29/" & monR & "/" & yarR), DateFormat.ShortDate)
                        Else
                            ' *** 28 dana
                            myDo = FormatDateTime(CDate("28/" & monR & "/" & yarR), DateFormat.ShortDate)
                        End If
                    Case Else
                        ' *** 31 dan
                        myDo = FormatDateTime(CDate("31/" & monR & "/" & yarR), DateFormat.ShortDate)
                End Select
            ' The whole previous calendar year.
            Case 3
                ' *** prethodna godina
                myOd = FormatDateTime(CDate("1/1/" & yarR - 1), DateFormat.ShortDate)
                myDo = FormatDateTime(CDate("31/12/" & yarR - 1), DateFormat.ShortDate)
            ' From a fixed start date to today.
            Case 4
                ' *** otkad aplikacija radi
                myOd = FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate)
                myDo = FormatDateTime(Now, DateFormat.ShortDate)
            Case 5
                ' From the same fixed start date as case 4 to the end of the previous year.
                myOd = FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate)
                myDo = FormatDateTime(CDate("31/12/" & yarR - 1), DateFormat.ShortDate)
            ' Current quarter by month, e.g. month 8 falls in 7, 8, 9 and gives 1/7 to 30/9 of
            ' this year.
            Case 6
                ' *** kvartal
                Select Case monR
                    Case 1, 2, 3
                        ' *** 1
                        myOd = FormatDateTime(CDate("1/1/" & yarR), DateFormat.ShortDate)
                        myDo = FormatDateTime(CDate("31/3/" & yarR), DateFormat.ShortDate)
                    Case 4, 5, 6
                        ' *** 2
                        myOd = FormatDateTime(CDate("1/4/" & yarR), DateFormat.ShortDate)
                        myDo = FormatDateTime(CDate("30/6/" & yarR), DateFormat.ShortDate)
                    Case 7, 8, 9
                        ' *** 3
                        myOd = FormatDateTime(CDate("1/7/" & yarR), DateFormat.ShortDate)
                        myDo = FormatDateTime(CDate("30/9/" & yarR), DateFormat.ShortDate)
                    Case 10, 11, 12
                        ' *** 4
                        myOd = FormatDateTime(CDate("1/10/" & yarR), DateFormat.ShortDate)
                        myDo = FormatDateTime(CDate("31/12/" & yarR), DateFormat.ShortDate)
                End Select
            ' Previous quarter; months 1 to 3 give October to December of last year.
            Case 7
                ' *** prethodni kvartal
                Select Case monR
                    Case 1, 2, 3
                        ' *** posljednji kvartal prosle godine
                        myOd = FormatDateTime(CDate("1/10/" & yarR - 1), DateFormat.ShortDate)
                        myDo = FormatDateTime(CDate("31/12/" & yarR - 1), DateFormat.ShortDate)
                    Case 4, 5, 6
                        ' *** 1 kvartal ove godine
                        myOd = FormatDateTime(CDate("1/1/" & yarR), DateFormat.ShortDate)
                        myDo = FormatDateTime(CDate("31/3/" & yarR), DateFormat.ShortDate)
                    Case 7, 8, 9
                        ' *** 2 kvartal ove godine
                        myOd = FormatDateTime(CDate("1/4/" & yarR), DateFormat.ShortDate)
                        myDo = FormatDateTime(CDate("30/6/" & yarR), DateFormat.ShortDate)
                    Case 10, 11, 12
                        ' *** 3 kvartal ove godine
                        myOd = FormatDateTime(CDate("1/7/" & yarR), DateFormat.ShortDate)
                        myDo = FormatDateTime(CDate("30/9/" & yarR), DateFormat.ShortDate)
                End Select
        End Select

        ' *** vrati
        If Koji = 0 Then
            myRez = myOd
        Else
            myRez = myDo
        End If

        DatumiPrijedlog_Vrati = myRez
    End Function

#End Region

#Region " Key & Mouse "
    ' Trap the RETURN key in process grid key event.
    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GCSkladista.ProcessGridKey, GCArtikli.ProcessGridKey
        ' Return in either grid is turned into a Tab keystroke, and Handled keeps the grid from
        ' also acting on Return.
        If e.KeyData = Keys.Return Then
            System.Windows.Forms.SendKeys.SendWait("{TAB}")
            ' Handled ... no further processing.
            e.Handled = True
        End If
    End Sub
#End Region

End Class
