''' <summary>
''' Lets the user pick a date range and a set of warehouses, then opens a print preview of one of
''' two reports built from those choices. On load, the form fills a period combo and a warehouse
''' grid, and sets default dates; the isloading flag stops the combo handler from changing the dates
''' while this runs. Choosing a period passes its position in nizPerioda to DatumiPrijedlog_Vrati,
''' which returns the start and end of that range for the two date editors. On print, the RG
''' selection picks FZO or ZZO. Each one joins the checked warehouse IDs and passes them with both
''' dates to its report.
''' </summary>
Public Class UpitnaFZOForm

    ''' <summary>
    ''' Eight period labels, each built from an LR call with a letter prefix A to H. Their order
    ''' must match cases 0 to 7 in DatumiPrijedlog_Vrati, because the combo's selected index is
    ''' passed there unchanged.
    ''' </summary>
    Dim nizPerioda() As String = {"A. " + LR(473, -1), "B. " + LR(471, -1), "C. " + LR(2750, -1), "D. " + LR(472, -1), "E. " + LR(2753, -1), "F. " + LR(2754, -1), "G. " + LR(2752, -1), "H. " + LR(2751, -1)}
    ''' <summary>
    ''' While True, cboPeriodi_SelectedIndexChanged does nothing, so filling the combo during load
    ''' cannot overwrite the date editors.
    ''' </summary>
    Private isloading As Boolean = True

    Private Sub UpitnaFZOForm_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        isloading = True
        Resursi()

        PopulateCboPeriodi()

        'namjestime skladista
        PopulateSkladista()

        ' Defaults are applied only to empty editors: 1 January of the current year through today.
        If Me.deOdDatum.Text = "" Then Me.deOdDatum.EditValue = FMDT(CDate("01/01/" + CStr(Year(Now))), DateFormat.ShortDate)
        If Me.deDoDatum.Text = "" Then Me.deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)

        isloading = False

    End Sub

    Private Sub Resursi()
        Me.Text = "FZO/ZZO (FBIH)"

        Me.lblOdDatum.Text = LR(568, -1)
        Me.lblDoDatum.Text = LR(569, -1)

        Me.btnIzlaz.Text = LR(15, 0)
        Me.btnPrintaj.Text = LR(160, -1)

        Me.colSKL_ID.Caption = LR(181, -1)
        Me.colSKL_NAZIV.Caption = LR(1040, -1)
        Me.colvrsta_skladista.Caption = LR(350, -1)
        Me.colVSNAZIV.Caption = LR(350, -1)

    End Sub

    ''' <summary>
    ''' Guards the one-time creation of the check-mark selection, so a repeat call to
    ''' PopulateSkladista does not attach a second check column to GView.
    ''' </summary>
    Dim dodaoSelektSkladista As Boolean = False

    Dim selektSklad As GridCheckMarkSelection


    ''' <summary>
    ''' Loads the warehouse rows and adds a VSNAZIV text column derived from each row's
    ''' SKL_VRSTA_SKLADISTA code. It binds the table to the grid, then checks every row so all
    ''' warehouses are included by default.
    ''' </summary>
    Private Sub PopulateSkladista()
        Dim i As Integer
        Dim dtSkl As New DataTable

        dtSkl = classSklad.PopulateGridSklad(True, 0).ToTable
        dtSkl.Columns.Add("VSNAZIV", GetType(String))

        For i = 0 To dtSkl.Rows.Count - 1
            ' Codes 1, 2 and 3 get their own LR label, and any other value, including an unmatched
            ' one, shows "N/A".
            Select Case dtSkl.Rows(i)("SKL_VRSTA_SKLADISTA")
                Case 1
                    dtSkl.Rows(i)("VSNAZIV") = LR(73, -1)
                Case 2
                    dtSkl.Rows(i)("VSNAZIV") = LR(86, -1)
                Case 3
                    dtSkl.Rows(i)("VSNAZIV") = LR(88, -1)
                Case Else
                    dtSkl.Rows(i)("VSNAZIV") = "N/A"
            End Select
        Next

        Me.GControl.DataSource = dtSkl


        If Me.dodaoSelektSkladista = False Then
            Me.selektSklad = New GridCheckMarkSelection(Me.GView, False)
            Me.selektSklad.CheckMarkColumn.VisibleIndex = 0
            Me.selektSklad.CheckMarkColumn.Width = 30
            Me.selektSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
            Me.selektSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            Me.selektSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False
            Me.dodaoSelektSkladista = True
        End If

        ' Rows are selected by position, from 0 to the bound table's row count minus 1.
        For i = 0 To CType(Me.GControl.DataSource, DataTable).Rows.Count - 1
            Me.selektSklad.SelectRow(i, True)
        Next

    End Sub

    Private Sub PopulateCboPeriodi()
        ' Datumi za promet
        Me.cboPeriodi.Properties.Items.Clear()

        For Each item As String In Me.nizPerioda
            cboPeriodi.Properties.Items.Add(item)
        Next

    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Me.isloading = False Then
            Dim Myindex_ As Integer = Me.cboPeriodi.SelectedIndex

            ' Both dates come from the same index, one for the start (Koji 0) and one for the end
            ' (Koji 1). An index with no matching case leaves both at the default Date value.
            Me.deOdDatum.EditValue() = FormatDateTime(DatumiPrijedlog_Vrati(Myindex_, 0), DateFormat.ShortDate)
            Me.deDoDatum.EditValue() = FormatDateTime(DatumiPrijedlog_Vrati(Myindex_, 1), DateFormat.ShortDate)

            ' Focus moves to the print button, so after choosing a period the user can print
            ' straight away.
            Me.btnPrintaj.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Builds both ends of the chosen range from the current year and month, then returns one of
    ''' them. Koji 0 returns the start and any other value returns the end.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As DateTime

        ' Funkcija prebacuje index izabranog perioda iz combo-a u odgovarajuci
        ' datum.  Koji parametar: 0 - najraniji datum, 1 - posljednji datum.
        ' Primjer: datumi izabranog perioda 09/03/2008 - 18/09/2008,
        ' da bi dobio prvi (raniji) datum, u Koji stavim nulu (0), za drugi (kasniji) datum u Koji
        ' stavim jedan (1)

        Dim Promet_dat, Promet_dat_Do As Date
        Dim Godina_ As Integer = Year(Now)
        Dim Mjesec_ As Integer = Month(Now)

        Select Case MyIndex
            Case 0      ' Tekuci Mjesec
                Promet_dat = FormatDateTime("1/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)
                ' The month's last day is chosen by list: 30 for months 4, 6, 9 and 11, 28 or 29
                ' for month 2, and 31 otherwise.
                Select Case Mjesec_
                    Case 4, 6, 9, 11
                        Promet_dat_Do = FormatDateTime("30/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)

                    Case 2
                        ' February gets 29 days when the year divides by 4, otherwise 28.
                        If Godina_ Mod 4 = 0 Then
                            Promet_dat_Do = FormatDateTime("29/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)
                        Else
                            Promet_dat_Do = FormatDateTime("28/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)
                        End If
                    Case Else
                        Promet_dat_Do = FormatDateTime("31/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)
                End Select

            Case 1      ' Tekuca Godina
                ' The current year runs from 1 January to today, not to 31 December.
                Promet_dat = "01/01/" + CStr(Year(Now))
                Promet_dat = FormatDateTime(Promet_dat, DateFormat.ShortDate)
                Promet_dat_Do = FormatDateTime(Now, DateFormat.ShortDate)

            Case 2      ' Prethodni mjesec
                ' January wraps back to December of the previous year. For a current month of 1 in
                ' year Y, the range becomes 1/12/(Y-1) to 31/12/(Y-1); for month 5, it is 1/4/Y to
                ' 30/4/Y.
                If Mjesec_ = 1 Then
                    Mjesec_ = 12
                    Godina_ = Godina_ - 1
                Else
                    Mjesec_ = Mjesec_ - 1
                End If

                Promet_dat = FormatDateTime("1/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)
                Select Case Mjesec_
                    Case 4, 6, 9, 11
                        Promet_dat_Do = FormatDateTime("30/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)
                    Case 2
                        If Godina_ Mod 4 = 0 Then
                            Promet_dat_Do = FormatDateTime("29/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)
                        Else
                            Promet_dat_Do = FormatDateTime("28/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)
                        End If
                    Case Else
                        Promet_dat_Do = FormatDateTime("31/" & CStr(Mjesec_) & "/" & CStr(Godina_), DateFormat.ShortDate)
                End Select

            Case 3      ' Proslu godinu
                Promet_dat = FormatDateTime("1/1/" & CStr(Godina_ - 1), DateFormat.ShortDate)
                Promet_dat_Do = FormatDateTime("31/12/" & CStr(Godina_ - 1), DateFormat.ShortDate)

            ' Cases 4 and 5 share a fixed start date written in the code. Case 4 runs to today,
            ' and case 5 runs to the end of the previous year.
            Case 4      ' Od pocetka poslovanja - krece od 1.1.2009
                Promet_dat = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                Promet_dat_Do = FormatDateTime(Now, DateFormat.ShortDate)

            Case 5      ' Do 31.12 Prosle godine   
                Promet_dat = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                Promet_dat_Do = FormatDateTime("31/12/" & CStr(Godina_ - 1), DateFormat.ShortDate)

            Case 6      ' Tekuci kvartal - tekuca godina
                ' Quarters are fixed three-month blocks, so month 5 falls in the second quarter,
                ' 1/4 to 30/6 of the current year.
                Select Case Mjesec_
                    Case 1, 2, 3
                        Promet_dat = FormatDateTime("1/1/" & CStr(Godina_), DateFormat.ShortDate)
                        Promet_dat_Do = FormatDateTime("31/3/" & CStr(Godina_), DateFormat.ShortDate)
                    Case 4, 5, 6
                        Promet_dat = FormatDateTime("1/4/" & CStr(Godina_), DateFormat.ShortDate)
                        Promet_dat_Do = FormatDateTime("30/6/" & CStr(Godina_), DateFormat.ShortDate)
                    Case 7, 8, 9
                        Promet_dat = FormatDateTime("1/7/" & CStr(Godina_), DateFormat.ShortDate)
                        Promet_dat_Do = FormatDateTime("30/9/" & CStr(Godina_), DateFormat.ShortDate)
                    Case 10, 11, 12
                        Promet_dat = FormatDateTime("1/10/" & CStr(Godina_), DateFormat.ShortDate)
                        Promet_dat_Do = FormatDateTime("31/12/" & CStr(Godina_), DateFormat.ShortDate)
                End Select

            Case 7      ' Prethodni Kvartal
                ' The previous quarter is one block earlier. In months 1 to 3 it is October to
                ' December of the previous year, and for month 5 it is 1/1 to 31/3.
                Select Case Mjesec_
                    Case 1, 2, 3
                        Promet_dat = FormatDateTime("1/10/" & CStr(Godina_ - 1), DateFormat.ShortDate)
                        Promet_dat_Do = FormatDateTime("31/12/" & CStr(Godina_ - 1), DateFormat.ShortDate)
                    Case 4, 5, 6
                        Promet_dat = FormatDateTime("1/1/" & CStr(Godina_), DateFormat.ShortDate)
                        Promet_dat_Do = FormatDateTime("31/3/" & CStr(Godina_), DateFormat.ShortDate)
                    Case 7, 8, 9
                        Promet_dat = FormatDateTime("1/4/" & CStr(Godina_), DateFormat.ShortDate)
                        Promet_dat_Do = FormatDateTime("30/6/" & CStr(Godina_), DateFormat.ShortDate)
                    Case 10, 11, 12
                        Promet_dat = FormatDateTime("1/7/" & CStr(Godina_), DateFormat.ShortDate)
                        Promet_dat_Do = FormatDateTime("30/9/" & CStr(Godina_), DateFormat.ShortDate)
                End Select
        End Select

        ' Only the requested end of the range is returned. A caller that needs both makes two
        ' calls with the same MyIndex.
        If Koji = 0 Then
            DatumiPrijedlog_Vrati = Promet_dat
        Else
            DatumiPrijedlog_Vrati = Promet_dat_Do
        End If

    End Function

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click
        ' RG index 0 prints the FZO report and index 1 prints ZZO. Any other index does nothing.
        Select Case Me.RG.SelectedIndex
            Case 0
                FZO()
            Case 1
                ZZO()
        End Select
    End Sub

    ''' <summary>
    ''' Walks the visible grid rows in view order and joins the SKL_ID of each checked row with
    ''' commas. For example, checked IDs 3 and 7 give "3,7", and no checked rows give an empty
    ''' string.
    ''' </summary>
    Private Sub FZO()
        Dim Report As DevExpress.XtraReports.UI.XtraReport

        Dim skladista As String = ""
        For j As Integer = 0 To Me.GView.RowCount - 1
            Dim NewRowDataRow As DataRow = GView.GetDataRow(j)

            ' The check state is read from the selection's "CheckMarkSelection" column. A Nothing
            ' value counts as unchecked, so the row is skipped rather than passed to CBool.
            Dim selected As Object = GView.GetRowCellValue(j, "CheckMarkSelection")
            If Not selected Is Nothing Then
                If CBool(selected) Then
                    ' The first ID is added without a comma, so the list never starts with a
                    ' separator.
                    If skladista = "" Then
                        skladista = NewRowDataRow("SKL_ID")
                    Else
                        skladista = skladista + "," & NewRowDataRow("SKL_ID")
                    End If
                End If
            End If
        Next

        ' The raw EditValue of each date editor is passed as it is, with the joined ID list. The
        ' report then opens in a ribbon print preview.
        Report = New RMFZOReport(Me.deOdDatum.EditValue, Me.deDoDatum.EditValue, skladista)
        Dim printtool As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
        printtool.ShowRibbonPreview()

    End Sub

    ''' <summary>
    ''' Builds the warehouse list the same way as FZO, but passes it with the dates to RMZZOReport.
    ''' Any change to how rows are selected has to be made in both methods.
    ''' </summary>
    Private Sub ZZO()

        Dim Report As DevExpress.XtraReports.UI.XtraReport

        Dim skladista As String = ""
        For j As Integer = 0 To Me.GView.RowCount - 1
            Dim NewRowDataRow As DataRow = GView.GetDataRow(j)

            ' As in FZO, a missing check value is skipped and only True values add the row's
            ' SKL_ID.
            Dim selected As Object = GView.GetRowCellValue(j, "CheckMarkSelection")
            If Not selected Is Nothing Then
                If CBool(selected) Then
                    If skladista = "" Then
                        skladista = NewRowDataRow("SKL_ID")
                    Else
                        skladista = skladista + "," & NewRowDataRow("SKL_ID")
                    End If
                End If
            End If
        Next

        Report = New RMZZOReport(Me.deOdDatum.EditValue, Me.deDoDatum.EditValue, skladista)
        Dim printtool As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
        printtool.ShowRibbonPreview()

    End Sub

End Class
