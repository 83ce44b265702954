' Collects a buyer, a date range, a due date, document and unit codes, a note, and checked lists
' of warehouses, article groups and partner types, then passes them to a report preview, an
' emailing preview or a posting dialog. Load fills the three check-mark grids with every row
' checked and fills default dates, with isLoading keeping the period combo quiet meanwhile. Each
' action handler repeats the same steps in order: validate the required fields, fill the due date
' and unit when blank, and turn the checked rows into comma-separated strings. partnerovDPO is
' shared state: partner validation sets it, and the due-date handlers add it to the to-date.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports System.Text
Imports DevExpress.XtraReports.UI

Public Class RMZbirneFaktureUpitnaForm
    '---------------------------------------------------------------------------------------------
    'RMZbirneFaktureUpitnaForm                                                          02.05.2013
    '---------------------------------------------------------------------------------------------

    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' True only while Load runs; cboPeriodi_SelectedIndexChanged checks it so that filling the
    ''' combo does not overwrite the date editors.
    ''' </summary>
    Dim isLoading As Boolean
    ''' <summary>
    ''' Combo captions whose order must match the cases 0 to 7 of DatumiPrijedlog_Vrati, because the
    ''' selected index is passed straight to that function; the letter prefixes A to H show that
    ''' order.
    ''' </summary>
    Dim nizPerioda() As String = {"A. " + LR(473, -1), "B. " + LR(471, -1), "C. " + LR(2750, -1), "D. " + LR(472, -1),
                                  "E. " + LR(2753, -1), "F. " + LR(2754, -1), "G. " + LR(2752, -1), "H. " + LR(2751, -1)}
    Dim cPartner As classPartneri
    ''' <summary>
    ''' Check-mark helpers for the warehouse, group and partner-type grids; the action handlers read
    ''' SelectedCount and the selected rows from them.
    ''' </summary>
    Dim selektiranSklad As GridCheckMarkSelection
    Dim selektGrupa As GridCheckMarkSelection
    Dim selektTipPartnera As GridCheckMarkSelection
    ''' <summary>
    ''' Partner's agreed days to payment; -1 means no partner has been chosen yet, and
    ''' deDodatuma_Validated then uses the firm's initial value instead.
    ''' </summary>
    Dim partnerovDPO As Short
    '--------------------------------------------------------------------------------------------
    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The order matters: captions and grids need myVS first, Defaults fills the dates only where
    ''' they are still empty, and isLoading is cleared last so later combo changes reach the date
    ''' editors.
    ''' </summary>
    Private Sub RMZbirneFaktureUpitnaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        partnerovDPO = -1
        SetHourGlass(True)
        isLoading = True

        Resursi()
        PopulateGridSkladista()
        PopulateGridGrupe()
        PopulateCboPeriodi()
        PopulateTipPartnera()
        Defaults()

        lbnKupac.Text = ""
        lbnObrJed.Text = ""

        ' The email button stays hidden unless this check passes, so btnSlanjeEmailom_Click can
        ' only run for licensed installations.
        If ImaLicencuElektronskeFakture() Then
            btnSlanjeEmailom.Visible = True
        End If

        SetHourGlass(False)
        isLoading = False
    End Sub
    '--------------------------------------------------------------------------------------------
    Private Sub RMNarucIsporucUpitnaForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        ' Picks a help topic by warehouse kind; any other kind opens no help, and setting Cancel
        ' still stops the form's default help mode.
        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                Call HelpPoziv(121313)
            Case VrsteSkladista.MaloprodajnoSkladiste
                Call HelpPoziv(131513)
            Case VrsteSkladista.ProizvodnoSkladiste
                Call HelpPoziv(1415015)
        End Select
        e.Cancel = True
    End Sub
    '--------------------------------------------------------------------------------------------
    Private Sub Resursi()

        ' All captions come from LR; the warehouse column caption is the only one that depends on
        ' the warehouse kind.
        Text = LR(1904, -1)
        If myVS = VrsteSkladista.MaloprodajnoSkladiste Then
            colSKL_NAZIV.Caption = LR(1041, -1)
        Else
            colSKL_NAZIV.Caption = LR(1040, -1)
        End If
        colSKL_ID.Caption = "ID"
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        btnKnjizi.Text = LR(457, 0)
        GCPeriod.Text = LR(470, -1)
        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
        lblDPO.Text = LR(933, -1)
        lblObrJed.Text = LR(932, -1)
        lblDokument.Text = LR(451, -1)
        lblKupac.Text = LR(495, -1)

        cePoGrupama.Text = LR(2625, -1)
        ' The three radio items are captioned here; btnKnjizi_Click treats EditValue 2 or more as
        ' not postable and names item 0 in its warning.
        RBGVrsta.Properties.Items.Item(0).Description = LR(2822, -1)
        RBGVrsta.Properties.Items.Item(1).Description = LR(75, -1)
        RBGVrsta.Properties.Items.Item(2).Description = LR(76, -1)
        colAGP_ID.Caption = "ID"
        colAGP_NAZIV.Caption = LR(341, -1)
        colAGP_KATEGORIJA.Caption = LR(1125, -1)
        colP_TIPPARTNERA.Caption = LR(257, -1)
        gViewGrupe.ViewCaption = LR(341, -1)

        lblNapomena.Text = LR(290, -1)

        gvTipPartnera.ViewCaption = "Primaoci-" + LR(257, -1)
        ceSaNIzomDokumenata.Text = LR(2995, -1)

    End Sub
    ''' <summary>
    ''' Binds the partner-type table, adds a 30-pixel fixed check column first that cannot be
    ''' filtered, then checks every row so that by default no type filter is sent.
    ''' </summary>
    Private Sub PopulateTipPartnera()
        Dim cPolitike As New classPolitike
        GCCTipPartnera.DataSource = cPolitike.PopulateGridTipPartneraLINQ()

        selektTipPartnera = New GridCheckMarkSelection(gvTipPartnera, False)
        selektTipPartnera.CheckMarkColumn.VisibleIndex = 0
        selektTipPartnera.CheckMarkColumn.Width = 30
        selektTipPartnera.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektTipPartnera.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektTipPartnera.CheckMarkColumn.OptionsFilter.AllowFilter = False

        ' SelectRow takes row indexes 0 to Count-1 of the bound table, so every partner type
        ' starts checked.
        For ii = 0 To CType(GCCTipPartnera.DataSource, DataTable).Rows.Count - 1
            selektTipPartnera.SelectRow(ii, True)
        Next

    End Sub
    ''' <summary>
    ''' The warehouse list is a DataView for the current warehouse kind; the first row gets focus,
    ''' and every row is then checked through the check-mark helper.
    ''' </summary>
    Private Sub PopulateGridSkladista()    'Opis Skladista
        Dim dtSkladista As New DataTable("Sklad")

        SetHourGlass(True)
        GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)
        If CType(GControl.DataSource, DataView).Count > 0 Then
            GView.SelectRow(0)
            GView.FocusedRowHandle = 0
        End If
        selektiranSklad = New GridCheckMarkSelection(GView, False)
        selektiranSklad.CheckMarkColumn.VisibleIndex = 0
        selektiranSklad.CheckMarkColumn.Width = 30
        selektiranSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektiranSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektiranSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False

        ' ToTable copies the view only to count its rows; each index up to that count is checked.
        For ii = 0 To CType(GControl.DataSource, DataView).ToTable.Rows.Count - 1
            selektiranSklad.SelectRow(ii, True)
        Next

        SetHourGlass(False)
    End Sub
    '---------------------------------------------------------------------------------------------
    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()
        For Each komponenta As String In nizPerioda
            cboPeriodi.Properties.Items.Add(komponenta)
        Next

    End Sub
    '-------------------------------------------------------------------------------------------------
    Private Sub cboPeriodi_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        Dim MySelectedIndex As Integer
        If Not isLoading Then
            MySelectedIndex = cboPeriodi.SelectedIndex
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MySelectedIndex, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MySelectedIndex, 1), DateFormat.ShortDate)
            btnPrintaj.Focus()

        End If
    End Sub
    ''' <summary>
    ''' Returns the start (Koji = 0) or end (any other Koji) of the period at MyIndex, computed from
    ''' today's date; MyDan holds the current year, not a day. An index outside 0 to 7 leaves both
    ''' values at the default Date.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        'koji = nula trazimo odDatuma, koji=1 trazimo doDATUMA
        Dim MyOdDatuma As Date
        Dim VrijednostOdDatuma As Date
        Dim VrijednostDoDatuma As Date
        Dim MyDan As Integer = Year(Now) 'uzimam tekuću godinu
        Dim MyMonth As Integer = Month(Now) 'uzimam tekući mjesec
        Select Case MyIndex
            Case 0 'OD pocetka tekućeg mjeseca do zadnjeg dana u tekucemm mjesecu uključen zadnji dan
                ' Dates are built as day/month/year strings, so their parsing depends on the
                ' current culture reading the day first.
                MyOdDatuma = FormatDateTime("1/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                VrijednostOdDatuma = MyOdDatuma
                Select Case MyMonth
                    Case 4, 6, 9, 11 'mjeseci u kojima imam 30 dana
                        VrijednostDoDatuma = FormatDateTime("30/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                    Case 2
                        ' February gets 29 days when the year divides by 4 with no remainder: for
                        ' 2024, 2024/4 = 506 = 2024\4, so the end is 29/2.
                        If (MyDan / 4) = (MyDan \ 4) Then
                            VrijednostDoDatuma = FormatDateTime("29/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                        Else
                            VrijednostDoDatuma = FormatDateTime("28/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                        End If
                    Case Else
                        VrijednostDoDatuma = FormatDateTime("31/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                End Select
            ' Current year: runs from the first of January to today, not to the end of the year.
            Case 1 'tekuća godina 
                MyOdDatuma = CDate("01/01/" + CStr(Year(Now)))
                VrijednostOdDatuma = FormatDateTime(MyOdDatuma, DateFormat.ShortDate)
                VrijednostDoDatuma = FormatDateTime(Now, DateFormat.ShortDate)
            Case 2 'Zadnji mjesec
                ' Previous month: in January this rolls back to December of the previous year,
                ' e.g. January 2025 gives 1/12/2024 to 31/12/2024.
                If MyMonth = 1 Then
                    MyMonth = 12
                    MyDan -= 1
                Else
                    MyMonth -= 1
                End If
                MyOdDatuma = FormatDateTime("1/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                VrijednostOdDatuma = MyOdDatuma
                Select Case MyMonth
                    Case 4, 6, 9, 11 'mjeseci u kojima imam 30 dana
                        VrijednostDoDatuma = FormatDateTime("30/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                    Case 2
                        If (MyDan / 4) = (MyDan \ 4) Then
                            VrijednostDoDatuma = FormatDateTime("29/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                        Else
                            VrijednostDoDatuma = FormatDateTime("28/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                        End If
                    Case Else
                        VrijednostDoDatuma = FormatDateTime("31/" + CStr(MyMonth) + "/" + CStr(MyDan), DateFormat.ShortDate)
                End Select
            Case 3 'prethodna godina
                VrijednostOdDatuma = FormatDateTime("1/1/" + CStr(MyDan - 1), DateFormat.ShortDate)
                VrijednostDoDatuma = FormatDateTime("31/12/" + CStr(MyDan - 1), DateFormat.ShortDate)
            ' Cases 4 and 5 share a fixed start date and differ only in the end: today, or the
            ' last day of the previous year.
            Case 4 'Sve
                VrijednostOdDatuma = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                VrijednostDoDatuma = FormatDateTime(Now, DateFormat.ShortDate)
            Case 5 'Sve do kraja prosle godine
                VrijednostOdDatuma = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                VrijednostDoDatuma = FormatDateTime("31/12/" + CStr(MyDan - 1), DateFormat.ShortDate)
            ' Current quarter from the month, e.g. May falls in 4-6, so the range is 1/4 to 30/6.
            Case 6 ' koji smo to kvartal u tekucoj godini
                Select Case MyMonth
                    Case 1, 2, 3
                        VrijednostOdDatuma = FormatDateTime("1/1/" + CStr(MyDan), DateFormat.ShortDate)
                        VrijednostDoDatuma = FormatDateTime("31/3/" + CStr(MyDan), DateFormat.ShortDate)
                    Case 4, 5, 6
                        VrijednostOdDatuma = FormatDateTime("1/4/" + CStr(MyDan), DateFormat.ShortDate)
                        VrijednostDoDatuma = FormatDateTime("30/6/" + CStr(MyDan), DateFormat.ShortDate)
                    Case 7, 8, 9
                        VrijednostOdDatuma = FormatDateTime("1/7/" + CStr(MyDan), DateFormat.ShortDate)
                        VrijednostDoDatuma = FormatDateTime("30/9/" + CStr(MyDan), DateFormat.ShortDate)
                    Case 10, 11, 12
                        VrijednostOdDatuma = FormatDateTime("1/10/" + CStr(MyDan), DateFormat.ShortDate)
                        VrijednostDoDatuma = FormatDateTime("31/12/" + CStr(MyDan), DateFormat.ShortDate)
                End Select
            ' Previous quarter: May gives 1/1 to 31/3, while January to March go back to October
            ' to December of the previous year.
            Case 7 ' prethodni kvartal u odnosu na tekuci
                'mjesec=1,2,3 1-10 do 12-31  MyDan-1
                Select Case MyMonth
                    Case 1, 2, 3
                        VrijednostOdDatuma = FormatDateTime("1/10/" + CStr(MyDan - 1), DateFormat.ShortDate)
                        VrijednostDoDatuma = FormatDateTime("31/12/" + CStr(MyDan - 1), DateFormat.ShortDate)
                    Case 4, 5, 6
                        VrijednostOdDatuma = FormatDateTime("1/1/" + CStr(MyDan), DateFormat.ShortDate)
                        VrijednostDoDatuma = FormatDateTime("31/3/" + CStr(MyDan), DateFormat.ShortDate)
                    Case 7, 8, 9
                        VrijednostOdDatuma = FormatDateTime("1/4/" + CStr(MyDan), DateFormat.ShortDate)
                        VrijednostDoDatuma = FormatDateTime("30/6/" + CStr(MyDan), DateFormat.ShortDate)
                    Case 10, 11, 12
                        VrijednostOdDatuma = FormatDateTime("1/7/" + CStr(MyDan), DateFormat.ShortDate)
                        VrijednostDoDatuma = FormatDateTime("30/9/" + CStr(MyDan), DateFormat.ShortDate)
                End Select
            Case Else
        End Select
        If Koji = 0 Then
            DatumiPrijedlog_Vrati = VrijednostOdDatuma
        Else
            DatumiPrijedlog_Vrati = VrijednostDoDatuma
        End If
    End Function
    ''' <summary>
    ''' Enter inside the warehouse grid is turned into a Tab keystroke, so the focus moves on
    ''' instead of the grid handling Enter.
    ''' </summary>
    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GControl.ProcessGridKey
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Selects the whole content of each editor as it gets focus, so typing replaces the old value;
    ''' the call on sender is late-bound.
    ''' </summary>
    Private Sub txtKupac_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    deOdDatuma.GotFocus, deDodatuma.GotFocus, txtKupac.GotFocus, deDPO.GotFocus, txtDokument.GotFocus, txtObrJed.GotFocus

        sender.SelectAll()
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub
    ''' <summary>
    ''' Posting flow: validate the buyer and document, fill the due date and unit when blank,
    ''' require a checked warehouse, build the ID lists and open the posting dialog modally with
    ''' them.
    ''' </summary>
    Private Sub btnKnjizi_Click(sender As System.Object, e As System.EventArgs) Handles btnKnjizi.Click
        Dim ii As Integer
        Dim myIzvor As DataRow
        Dim myBrojSklDes As New StringBuilder
        Dim myNizSkl As String
        Dim myNizGrupa As String
        Dim myNizTipPart As String

        ' Posting is refused when the radio group value is 2 or more; the warning names the
        ' caption of the first item.
        If RBGVrsta.EditValue >= 2 Then
            WarningMessage("Knjiženje je moguće samo za " + LR(2822, -1))
            Exit Sub
        End If


        If txtKupac.Text = "" Then
            WarningMessage(LR(176, -1) + vbNewLine + " - " + lblKupac.Text)
            Exit Sub
        End If

        ' A blank due date becomes the to-date plus the firm's initial days, e.g. to-date 30/6
        ' plus 15 days gives 15/7.
        If deDPO.EditValue = Nothing Then
            deDPO.EditValue = DateAdd(DateInterval.Day, GetFirma.InicijalniDPO, CDate(deDodatuma.EditValue))
        End If

        If txtDokument.Text = "" Then
            WarningMessage(LR(176, -1) + vbNewLine + " - " + lblDokument.Text)
            Exit Sub
        End If

        If txtObrJed.Text = "" Then
            ' A blank unit is filled from GetObrJedPrvuNasilno, given the current unit label text.
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        ii = selektiranSklad.SelectedCount
        If ii = 0 Then
            WarningMessage(LR(175, -1) + vbNewLine + LR(1040, -1))
            Exit Sub
        End If

        myNizSkl = String.Empty
        myNizGrupa = String.Empty
        myNizTipPart = String.Empty
        ' Warehouse IDs are joined without a trailing separator, e.g. checked IDs 3 and 7 give
        ' "3,7".
        For ii = 0 To selektiranSklad.SelectedCount - 1
            myIzvor = CType(selektiranSklad.GetSelectedRow(ii), DataRowView).Row
            If myBrojSklDes.Length = 0 Then
                myBrojSklDes.Append(myIzvor.Item("SKL_ID"))
            Else
                myBrojSklDes.Append("," & myIzvor.Item("SKL_ID"))
            End If
        Next
        myNizSkl = myBrojSklDes.ToString

        myBrojSklDes.Clear()
        ' A group list is built only when fewer than all groups are checked. When all groups are
        ' checked, myNizGrupa stays empty. When groups exist and none are checked, posting is refused.
        If selektGrupa.SelectedCount = 0 AndAlso CType(GCGrupe.DataSource, DataTable).Rows.Count > 0 Then
            WarningMessage(LR(175, -1) + " - " + gViewGrupe.ViewCaption)
            GCGrupe.Focus()
            GCGrupe.Select()
            Exit Sub
        End If
        If CType(GCGrupe.DataSource, DataTable).Rows.Count > selektGrupa.SelectedCount Then
            Dim selected As Boolean
            ' Walks the view's row handles and reads the check column by its field name; only
            ' checked rows add their AGP_ID, e.g. "2,5".
            For ii = 0 To gViewGrupe.RowCount - 1
                myIzvor = gViewGrupe.GetDataRow(ii)
                Dim val As Object = gViewGrupe.GetRowCellValue(ii, "CheckMarkSelection")
                If val IsNot Nothing Then
                    selected = CBool(val)
                    If selected Then
                        If myBrojSklDes.Length = 0 Then
                            myBrojSklDes.Append(myIzvor.Item("AGP_ID"))
                        Else
                            myBrojSklDes.Append("," & myIzvor.Item("AGP_ID"))
                        End If
                    End If
                End If
            Next
            myNizGrupa = myBrojSklDes.ToString
        End If

        myBrojSklDes.Clear()

        ' Partner types are quoted and joined, e.g. "'K','D'"; when all types or no types are
        ' checked, the string stays empty.
        If selektTipPartnera.SelectedCount <> 0 Then
            If CType(GCCTipPartnera.DataSource, DataTable).Rows.Count > selektTipPartnera.SelectedCount Then
                Dim selected As Boolean
                For ii = 0 To gvTipPartnera.RowCount - 1
                    myIzvor = gvTipPartnera.GetDataRow(ii)
                    Dim val As Object = gvTipPartnera.GetRowCellValue(ii, "CheckMarkSelection")
                    If val IsNot Nothing Then
                        selected = CBool(val)
                        If selected Then
                            If myBrojSklDes.Length = 0 Then
                                myBrojSklDes.Append("'" & myIzvor.Item("P_TIPPARTNERA") & "'")
                            Else
                                myBrojSklDes.Append(",'" & myIzvor.Item("P_TIPPARTNERA") & "'")
                            End If
                        End If
                    End If
                Next
                myNizTipPart = myBrojSklDes.ToString
            End If
        End If

        ' The dialog gets every collected value, including the radio value as the sender kind, and
        ' is disposed when it closes.
        Using mForm As New RMZbirneFaktureKnjiziForm
            mForm.myKupac = txtKupac.Text
            mForm.myodDat = deOdDatuma.EditValue
            mForm.mydoDat = deDodatuma.EditValue
            mForm.myDPO = deDPO.EditValue
            mForm.myDokument = txtDokument.Text
            mForm.myObrJed = txtObrJed.Text
            mForm.myNizSkladista = myNizSkl
            mForm.myNizGrupa = myNizGrupa
            mForm.myNizTipovaPrimalaca = myNizTipPart
            mForm.myPosiljalac = RBGVrsta.EditValue
            mForm.ShowDialog(Me)
        End Using

    End Sub
    ''' <summary>
    ''' Print flow: same validation and defaults as posting, then builds the lists, the title and
    ''' the report flags, and opens a ribbon preview.
    ''' </summary>
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Dim ii As Integer
        Dim myIzvor As DataRow
        Dim myBrojSklDes As New StringBuilder
        Dim myNizSkl As String
        Dim myNizGrupa As String
        Dim myNizTipPart As String
        Dim myTitle As String
        Dim StampajPoGrupama As String
        Dim BarKodoviUzmi As String

        If txtKupac.Text = "" Then
            WarningMessage(LR(176, -1) + vbNewLine + " - " + lblKupac.Text)
            Exit Sub
        End If

        If deDPO.EditValue = Nothing Then
            deDPO.EditValue = DateAdd(DateInterval.Day, GetFirma.InicijalniDPO, CDate(deDodatuma.EditValue))
        End If

        If txtDokument.Text = "" Then
            WarningMessage(LR(176, -1) + vbNewLine + " - " + lblDokument.Text)
            Exit Sub
        End If

        If txtObrJed.Text = "" Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        ii = selektiranSklad.SelectedCount
        If ii = 0 Then
            WarningMessage(LR(175, -1) + vbNewLine + LR(1040, -1))
            Exit Sub
        End If

        ' Printing needs at least one checked group, as posting does.
        ii = selektGrupa.SelectedCount
        If ii = 0 Then
            WarningMessage(LR(175, -1) + " - " + gViewGrupe.ViewCaption)
            GCGrupe.Focus()
            GCGrupe.Select()
            Exit Sub
        End If

        myNizSkl = String.Empty
        myNizGrupa = String.Empty
        myNizTipPart = String.Empty
        For ii = 0 To selektiranSklad.SelectedCount - 1
            myIzvor = CType(selektiranSklad.GetSelectedRow(ii), DataRowView).Row
            If myBrojSklDes.Length = 0 Then
                myBrojSklDes.Append(myIzvor.Item("SKL_ID"))
            Else
                myBrojSklDes.Append("," & myIzvor.Item("SKL_ID"))
            End If
        Next
        myNizSkl = myBrojSklDes.ToString

        myBrojSklDes.Clear()
        ' The group list here ends in a trailing "0" instead of dropping the last comma, e.g.
        ' checked 2 and 5 give "2,5,0"; with all groups checked it stays empty.
        If CType(GCGrupe.DataSource, DataTable).Rows.Count > selektGrupa.SelectedCount Then
            Dim selected As Boolean
            For ii = 0 To gViewGrupe.RowCount - 1
                myIzvor = gViewGrupe.GetDataRow(ii)
                Dim val As Object = gViewGrupe.GetRowCellValue(ii, "CheckMarkSelection")
                If val IsNot Nothing Then
                    selected = CBool(val)
                    If selected Then
                        myBrojSklDes.Append(myIzvor.Item("AGP_ID") & ",")
                    End If
                End If
            Next
            myBrojSklDes.Append("0")
            myNizGrupa = myBrojSklDes.ToString
        End If

        myBrojSklDes.Clear()
        If selektTipPartnera.SelectedCount <> 0 Then
            If CType(GCCTipPartnera.DataSource, DataTable).Rows.Count > selektTipPartnera.SelectedCount Then
                Dim selected As Boolean
                For ii = 0 To gvTipPartnera.RowCount - 1
                    myIzvor = gvTipPartnera.GetDataRow(ii)
                    Dim val As Object = gvTipPartnera.GetRowCellValue(ii, "CheckMarkSelection")
                    If val IsNot Nothing Then
                        selected = CBool(val)
                        If selected Then
                            If myBrojSklDes.Length = 0 Then
                                myBrojSklDes.Append("'" & myIzvor.Item("P_TIPPARTNERA") & "'")
                            Else
                                myBrojSklDes.Append(",'" & myIzvor.Item("P_TIPPARTNERA") & "'")
                            End If
                        End If
                    End If
                Next
                myNizTipPart = myBrojSklDes.ToString
            End If
        End If

        ' The title starts from the firm's text; DefDok 1 appends a second caption after a slash,
        ' 2 and 7 replace it, and any other value keeps it.
        myTitle = LR(GetFirma.FakturaText, -1)
        Select Case GetUser.DefDok
            Case 1
                myTitle = String.Format("{0}/{1}", myTitle, LR(1250, -1))
            Case 2
                myTitle = LR(1525, -1)
            Case 7
                myTitle = LR(2104, -1)
        End Select

        If cePoGrupama.Checked Then
            StampajPoGrupama = "1"
        Else
            StampajPoGrupama = "0"
        End If

        ' The barcode flag is "2" when the user prints barcodes and "0" otherwise.
        BarKodoviUzmi = "0"
        If GetUser.PrintBarkodovi Then
            BarKodoviUzmi = "2"
        End If

        ' Arguments are positional: the three lists, the note and the user's display settings
        ' passed as "0"/"1" strings, then the form values; the final False marks this as the plain
        ' print path.
        Dim rptFaktura As New RMFakturaZbirna(LR(1267, -1), myTitle, myNizSkl, myNizGrupa, txtNapomena.Text, myNizTipPart, CStr(GetUser.DefDok),
                                              CStr(GetUser.Memo), BarKodoviUzmi, "0", CStr(BooleanUBit(GetUser.PrikazRokInfo)),
                                              CStr(BooleanUBit(GetUser.PrikazMasaZapreminaInfo)), "1", CStr(BooleanUBit(GetUser.PrikazSerBrojevi)),
                                              StampajPoGrupama, "0", CStr(GetUser.DefOznaka),
                                              CStr(GetUser.PrikazPopustInfo), txtKupac.Text, deOdDatuma.EditValue, deDodatuma.EditValue, deDPO.EditValue,
                                              txtDokument.Text, txtObrJed.Text, RBGVrsta.EditValue, ceEUR.Checked, ceSaNIzomDokumenata.Checked, False)

        Dim myPreview As New ReportPrintTool(rptFaktura)
        myPreview.ShowRibbonPreview()
    End Sub
    ''' <summary>
    ''' Same as printing except that barcodes are always off, the final report argument is True, and
    ''' an AfterPrint handler is attached before the preview opens.
    ''' </summary>
    Private Sub btnSlanjeEmailom_Click(sender As Object, e As EventArgs) Handles btnSlanjeEmailom.Click
        Dim ii As Integer
        Dim myIzvor As DataRow
        Dim myBrojSklDes As New StringBuilder
        Dim myNizSkl As String
        Dim myNizGrupa As String
        Dim myNizTipPart As String
        Dim myTitle As String
        Dim StampajPoGrupama As String

        If txtKupac.Text = "" Then
            WarningMessage(LR(176, -1) + vbNewLine + " - " + lblKupac.Text)
            Exit Sub
        End If

        If deDPO.EditValue = Nothing Then
            deDPO.EditValue = DateAdd(DateInterval.Day, GetFirma.InicijalniDPO, CDate(deDodatuma.EditValue))
        End If

        If txtDokument.Text = "" Then
            WarningMessage(LR(176, -1) + vbNewLine + " - " + lblDokument.Text)
            Exit Sub
        End If

        If txtObrJed.Text = "" Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        ii = selektiranSklad.SelectedCount
        If ii = 0 Then
            WarningMessage(LR(175, -1) + vbNewLine + LR(1040, -1))
            Exit Sub
        End If

        ii = selektGrupa.SelectedCount
        If ii = 0 Then
            WarningMessage(LR(175, -1) + " - " + gViewGrupe.ViewCaption)
            GCGrupe.Focus()
            GCGrupe.Select()
            Exit Sub
        End If

        myNizSkl = String.Empty
        myNizGrupa = String.Empty
        myNizTipPart = String.Empty
        For ii = 0 To selektiranSklad.SelectedCount - 1
            myIzvor = CType(selektiranSklad.GetSelectedRow(ii), DataRowView).Row
            If myBrojSklDes.Length = 0 Then
                myBrojSklDes.Append(myIzvor.Item("SKL_ID"))
            Else
                myBrojSklDes.Append("," & myIzvor.Item("SKL_ID"))
            End If
        Next
        myNizSkl = myBrojSklDes.ToString

        myBrojSklDes.Clear()
        If CType(GCGrupe.DataSource, DataTable).Rows.Count > selektGrupa.SelectedCount Then
            Dim selected As Boolean
            For ii = 0 To gViewGrupe.RowCount - 1
                myIzvor = gViewGrupe.GetDataRow(ii)
                Dim val As Object = gViewGrupe.GetRowCellValue(ii, "CheckMarkSelection")
                If val IsNot Nothing Then
                    selected = CBool(val)
                    If selected Then
                        myBrojSklDes.Append(myIzvor.Item("AGP_ID") & ",")
                    End If
                End If
            Next
            myBrojSklDes.Append("0")
            myNizGrupa = myBrojSklDes.ToString
        End If

        myBrojSklDes.Clear()
        If selektTipPartnera.SelectedCount <> 0 Then
            If CType(GCCTipPartnera.DataSource, DataTable).Rows.Count > selektTipPartnera.SelectedCount Then
                Dim selected As Boolean
                For ii = 0 To gvTipPartnera.RowCount - 1
                    myIzvor = gvTipPartnera.GetDataRow(ii)
                    Dim val As Object = gvTipPartnera.GetRowCellValue(ii, "CheckMarkSelection")
                    If val IsNot Nothing Then
                        selected = CBool(val)
                        If selected Then
                            If myBrojSklDes.Length = 0 Then
                                myBrojSklDes.Append("'" & myIzvor.Item("P_TIPPARTNERA") & "'")
                            Else
                                myBrojSklDes.Append(",'" & myIzvor.Item("P_TIPPARTNERA") & "'")
                            End If
                        End If
                    End If
                Next
                myNizTipPart = myBrojSklDes.ToString
            End If
        End If

        myTitle = LR(GetFirma.FakturaText, -1)
        Select Case GetUser.DefDok
            Case 1
                myTitle = String.Format("{0}/{1}", myTitle, LR(1250, -1))
            Case 2
                myTitle = LR(1525, -1)
            Case 7
                myTitle = LR(2104, -1)
        End Select

        If cePoGrupama.Checked Then
            StampajPoGrupama = "1"
        Else
            StampajPoGrupama = "0"
        End If

        Dim rptFaktura As New RMFakturaZbirna(LR(1267, -1), myTitle, myNizSkl, myNizGrupa, txtNapomena.Text, myNizTipPart, CStr(GetUser.DefDok),
                                              CStr(GetUser.Memo), "0", "0", CStr(BooleanUBit(GetUser.PrikazRokInfo)),
                                              CStr(BooleanUBit(GetUser.PrikazMasaZapreminaInfo)), "1", CStr(BooleanUBit(GetUser.PrikazSerBrojevi)),
                                              StampajPoGrupama, "0", CStr(GetUser.DefOznaka),
                                              CStr(GetUser.PrikazPopustInfo), txtKupac.Text, deOdDatuma.EditValue, deDodatuma.EditValue, deDPO.EditValue,
                                              txtDokument.Text, txtObrJed.Text, RBGVrsta.EditValue, ceEUR.Checked, ceSaNIzomDokumenata.Checked, True)

        Dim myPreview As New ReportPrintTool(rptFaktura)
        ' The handler is attached before the preview opens, so it runs after the report is printed
        ' from that preview.
        AddHandler rptFaktura.AfterPrint, AddressOf Report_AfterPrint
        myPreview.ShowRibbonPreview()
    End Sub
    ''' <summary>
    ''' Relies on sender being the report the handler was attached to; it turns off the options
    ''' dialog before export, then runs the printing-system command with the numeric code given.
    ''' </summary>
    Private Sub Report_AfterPrint(ByVal sender As Object, ByVal e As EventArgs)
        Dim xtraReportOsvjezeno As DevExpress.XtraReports.UI.XtraReport = TryCast(sender, DevExpress.XtraReports.UI.XtraReport)
        xtraReportOsvjezeno.PrintingSystem.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        xtraReportOsvjezeno.PrintingSystem.ExecCommand(CType(41, PrintingSystemCommand))
    End Sub
    ''' <summary>
    ''' Once a buyer is accepted, the due date becomes the to-date plus the partner's days, e.g.
    ''' 31/5 plus 30 gives 30/6.
    ''' </summary>
    Private Sub txtKupac_Validated(sender As Object, e As EventArgs) Handles txtKupac.Validated
        If DirectCast(sender, TextEdit).Text <> "" Then
            deDPO.EditValue = DateAdd(DateInterval.Day, partnerovDPO, CDate(deDodatuma.EditValue))
        End If
    End Sub
    ''' <summary>
    ''' Empty text is allowed and only clears the name label. A known code fills the name and the
    ''' days; otherwise a picker opens, searching by name when the text starts with "-".
    ''' </summary>
    Private Sub txtPartner_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtKupac.Validating
        Dim txtSender As TextEdit = DirectCast(sender, TextEdit)
        'odustan može proci nije bilo nista upisao
        If txtSender.Text = "" Then
            lbnKupac.Text = ""
            Exit Sub
        End If
        cPartner = New classPartneri(txtSender.Text)

        If cPartner.Naziv <> "" Then
            lbnKupac.Text = cPartner.Naziv
            partnerovDPO = cPartner.DogovoreniDPO
        Else
            Dim myPartneriForm As New PartneriForm(1)
            If txtSender.Text.StartsWith("-") Then
                myPartneriForm.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            myPartneriForm.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
            myPartneriForm.PosiljalacVrijednost = txtSender.Text
            ' A cancelled picker clears the code and name and sets Cancel, which keeps the focus
            ' in the editor and stops Validated from running.
            If myPartneriForm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                txtSender.Text = ""
                lbnKupac.Text = ""
                e.Cancel = True
            End If
            myPartneriForm.Close()
            myPartneriForm.Dispose()
        End If
        cPartner.Dispose()
    End Sub
    ''' <summary>
    ''' Of the values the picker passes back, this keeps the code, the name and the DPO days.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Int16, ByVal knjigaKIF As Int16,
                                    ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String,
                                    ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        txtKupac.Text = PartnerSifra
        lbnKupac.Text = partnerNaziv
        cPartner = New classPartneri(PartnerSifra)
        partnerovDPO = DPO
        cPartner.Dispose()
    End Sub
    ''' <summary>
    ''' Empty text clears the unit label. A code with a blank OJ_NAZIV opens the unit picker, by
    ''' name for a "-" prefix and otherwise by code; a cancelled pick clears the field and keeps the
    ''' focus.
    ''' </summary>
    Private Sub txtObrJed_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtObrJed.Validating
        Dim txtSender As TextEdit = DirectCast(sender, TextEdit)
        If txtSender.Text <> "" Then
            Dim myMJRow As DataRow = classObrJed.GetObrJed(txtSender.Text)
            If myMJRow.Item("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = myMJRow.Item("OJ_NAZIV")
            Else
                Dim mForm As New ObrJedForm
                mForm.SetObrJedCallBack = AddressOf ObrJedCallBack
                If txtSender.Text.StartsWith("-") Then
                    mForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    mForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                mForm.PosiljalacVrijednost = txtSender.Text
                If mForm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                    txtSender.Text = ""
                    lbnObrJed.Text = ""
                    e.Cancel = True
                End If
                mForm.Close()
                mForm.Dispose()
            End If
        Else
            lbnObrJed.Text = ""
        End If
    End Sub
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub
    ''' <summary>
    ''' A changed to-date moves the due date with it: the firm's initial days while partnerovDPO is
    ''' still -1, otherwise the partner's days.
    ''' </summary>
    Private Sub deDodatuma_Validated(sender As Object, e As EventArgs) Handles deDodatuma.Validated
        If partnerovDPO = -1 Then
            deDPO.EditValue = DateAdd(DateInterval.Day, GetFirma.InicijalniDPO, CDate(deDodatuma.EditValue))
        Else
            deDPO.EditValue = DateAdd(DateInterval.Day, partnerovDPO, CDate(deDodatuma.EditValue))
        End If
    End Sub
    ''' <summary>
    ''' Up to the 10th of the month the defaults cover the whole previous month, after that the
    ''' current one; e.g. on 5 January 2025 they are 1/12/2024 to 31/12/2024.
    ''' </summary>
    Private Sub Defaults()
        Dim MyDan As Integer = DatePart(DateInterval.Day, Now)
        Dim MyMonth As Integer = DatePart(DateInterval.Month, Now)
        Dim MyYear As Integer = DatePart(DateInterval.Year, Now)
        Dim MyOdDate As Date
        Dim MyDoDate As Date
        If MyDan > 10 Then 'vrijednost tekućeg mjeseca
            MyOdDate = CDate("1/" + CStr(MyMonth) + "/" + CStr(MyYear))
            ' DaysInMonth gives the real last day, including 29 February in leap years.
            MyDoDate = CDate(CStr(DateTime.DaysInMonth(MyYear, MyMonth)) + "/" + CStr(MyMonth) + "/" + CStr(MyYear))
        Else '10 dana u mjesecu uzmi vrijednost jos uvrijek od prethodnog
            If MyMonth = 1 Then
                MyMonth = 12
                MyYear -= 1
            Else
                MyMonth -= 1
            End If
            MyOdDate = CDate("1/" + CStr(MyMonth) + "/" + CStr(MyYear))
            MyDoDate = CDate(CStr(DateTime.DaysInMonth(MyYear, MyMonth)) + "/" + CStr(MyMonth) + "/" + CStr(MyYear))
        End If
        ' Only empty editors are filled, so dates already set before Load are kept.
        If deOdDatuma.EditValue = Nothing Then
            deOdDatuma.EditValue = FMDT(MyOdDate, DateFormat.ShortDate)
        End If
        If deDodatuma.EditValue = Nothing Then
            deDodatuma.EditValue = FMDT(MyDoDate, DateFormat.ShortDate)
        End If
    End Sub

    ''' <summary>
    ''' Binds the article groups as a DataTable and checks every row, so by default the action
    ''' handlers send no group list.
    ''' </summary>
    Private Sub PopulateGridGrupe()
        GCGrupe.DataSource = classArtikliKategorije.PopulateGridGrupeNaUpitnimLINQ()
        selektGrupa = New GridCheckMarkSelection(gViewGrupe, False)
        selektGrupa.CheckMarkColumn.VisibleIndex = 0
        selektGrupa.CheckMarkColumn.Width = 30
        selektGrupa.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowFilter = False

        For ii = 0 To CType(GCGrupe.DataSource, DataTable).Rows.Count - 1
            selektGrupa.SelectRow(ii, True)
        Next
    End Sub
    ''' <summary>
    ''' Opens the note picker modally; each note it returns is added through NapomeneCallBack.
    ''' </summary>
    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        Using mForm As New NapomeneForm
            mForm.SetNapomeneCallBack = AddressOf NapomeneCallBack
            mForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            mForm.ShowDialog(Me)
            mForm.Close()
        End Using
    End Sub
    ''' <summary>
    ''' A blank or whitespace-only note is replaced; otherwise the new note is added on a new line.
    ''' </summary>
    Private Sub NapomeneCallBack(ByVal donesenaNapomena As String)
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            txtNapomena.Text = donesenaNapomena
        Else
            txtNapomena.Text = txtNapomena.Text + vbNewLine + donesenaNapomena
        End If
    End Sub
    Private Sub PostaviDPOPoPartneru()

    End Sub
End Class
