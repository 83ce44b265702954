' Lets the user pick a period or record from a grid and create virmani from it, in one of four
' source modes chosen by myPosiljalac. The caller sets myPosiljalac, and optionally
' predlozeniZagID and MyVirmaniCallBack, before the form loads. Load then adapts the captions and
' layout, fills the creation-type combo and binds the grid. It also focuses a row and proposes
' that row's month as the from/to date range. Kreiraj sends the focused or selected row plus the
' form's inputs to a classVirmani method or to the SolreRel service. On success it usually opens a
' fresh VirmaniForm and closes this form. The zbirno checkbox state is read from FirmaSettings on
' load and written back on every close.
Imports LineWin
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.modConstants
Imports DevExpress.XtraReports
Imports DevExpress.XtraGrid.Calc
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports LineWin.OpcijeBL
Imports LineWin.modMain

Public Class VirmaniPlateForm
    Public Delegate Sub SnimiPromjeneDelegat(ByVal iNacin As Short)

    ''' <summary>
    ''' Set by the caller before Load. When positive, Load looks the value up in colPLZ_IDzag and
    ''' focuses that row instead of the first. If nothing matches, no row is selected and no dates
    ''' are proposed.
    ''' </summary>
    Friend predlozeniZagID As Integer
    ''' <summary>
    ''' Must be assigned before Load, because RESURSI, PopulateGrid, PredloziStaMozes and Kreiraj
    ''' all branch on it. A value outside 0–3 leaves the grid unbound with zero rows, so Kreiraj
    ''' returns at once.
    ''' </summary>
    Friend myPosiljalac As Short = 0      '0 - plate , 1 - ugovori O.D. , 2 - evidencija , 3 - volonteri

    ''' <summary>
    ''' The position of the chosen entry (0–3) is sent as a Short by modes 0 and 3, so the order of
    ''' these four entries is significant to classVirmani.
    ''' </summary>
    Dim nizVrsteKreiranja() As String = New String() {LR(286) & "-" & LR(565),
                                                      LR(286) & "-" & LR(566),
                                                      LR(256) & "-" & LR(565),
                                                      LR(256) & "-" & LR(566)}
    ''' <summary>
    ''' Optional. It is invoked after a successful creation in modes 1 and 2. In mode 2 the form
    ''' closes only when this is set.
    ''' </summary>
    Friend MyVirmaniCallBack As RefreshDelegat = Nothing

    ''' <summary>
    ''' The steps run in order: captions and visibility first, then the combo so that index 0
    ''' exists, then the grid, so that rows can be located and dated below.
    ''' </summary>
    Private Sub VirmaniPlateForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call RESURSI()
        Call PopulateCboVrsteKreiranja()
        Call PopulateGrid()

        If gView.RowCount > 0 Then
            If predlozeniZagID > 0 Then
                Dim iRow As Integer = gView.LocateByValue(0, colPLZ_IDzag, predlozeniZagID)
                gView.ClearSelection()

                If iRow >= 0 Then
                    gView.SelectRow(iRow)
                    gView.FocusedRowHandle = iRow
                    gView.MakeRowVisible(iRow)
                    Call PredloziStaMozes(iRow)
                End If
            Else
                gView.SelectRow(0)
                gView.FocusedRowHandle = 0
                Call PredloziStaMozes(0)
            End If

            ' Place and document date are defaulted only when the grid has rows. With an empty
            ' grid they stay blank, and Kreiraj returns early anyway.
            txtMjesto.Text = GetFirma.GradIme

            deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        End If

        ' A missing setting, or a Value1 that CBool cannot parse, leaves the checkbox unchecked.
        Dim myZdrNez As Boolean = False

        If FirmaSettings.Contains(FirmaSettingsEnum.VirmaniZDRZbirno.ToString) Then
            Try
                myZdrNez = CBool(FirmaSettings(FirmaSettingsEnum.VirmaniZDRZbirno.ToString).Value1.ToString)
            Catch
            End Try
        End If

        ceZdrNezZbirno.Checked = myZdrNez

    End Sub

    ''' <summary>
    ''' Runs on every close, including after a successful creation. On first use it creates the
    ''' setting with uBazi 0 and an empty Value2, then passes the key to SnimiPromjeneFirmaSettings
    ''' with mode 0.
    ''' </summary>
    Private Sub VirmaniPlateForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If FirmaSettings.Contains(FirmaSettingsEnum.VirmaniZDRZbirno.ToString) Then
            FirmaSettings(FirmaSettingsEnum.VirmaniZDRZbirno.ToString).Value1 = CStr(ceZdrNezZbirno.Checked)
        Else
            Dim myFirmaSettings As New classFirmaSettings
            myFirmaSettings.Naziv = FirmaSettingsEnum.VirmaniZDRZbirno.ToString
            myFirmaSettings.Value1 = CStr(ceZdrNezZbirno.Checked)
            myFirmaSettings.Value2 = ""
            myFirmaSettings.uBazi = 0
            FirmaSettings.Add(myFirmaSettings, FirmaSettingsEnum.VirmaniZDRZbirno.ToString)
        End If

        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.VirmaniZDRZbirno.ToString)

    End Sub

    ''' <summary>
    ''' Mode 0 allows only a single selected row. Mode 1 turns on multi-select, which Kreiraj uses
    ''' to join several IDs, and relabels the date columns. Mode 2 hides every parameter input,
    ''' since Evidencija_Plate_Kreiraj reads none of them. Mode 3 hides the part and entity columns.
    ''' </summary>
    Private Sub RESURSI()
        colPLZ_GODINA.Caption = LR(853)
        colMJESEC.Caption = LR(813)
        colPLZ_MJESEC.Caption = LR(813)
        colPLZ_DIO.Caption = LR(814)
        colPLZ_ENTITET.Caption = LR(2637)

        If myPosiljalac = 0 Then
            Me.Text = LR(963)
            gView.OptionsSelection.MultiSelect = False
            lblTip.Text = LR(964)
            ceZdrNezZbirno.Text = "ZDR.,NEZ. " & LR(2250)
        ElseIf myPosiljalac = 1 Then
            Me.Text = LR(2467)
            gView.OptionsSelection.MultiSelect = True
            cboVrstaKreiranja.Visible = False
            lblTip.Text = LR(964)
            ceZdrNezZbirno.Text = "ZDR.,NEZ. " & LR(2250)

            colPLZ_GODINA.Caption = LR(369)
            colMJESEC.Caption = LR(261)
            colPLZ_MJESEC.Caption = LR(452)
            colPLZ_DIO.Caption = LR(452)

            ' Removes any designer sort so rows keep the order of the data source.
            gView.ClearSorting()
        ElseIf myPosiljalac = 2 Then
            Me.Text = LR(2967)
            lblMjesto.Visible = False
            txtMjesto.Visible = False
            lblDatum.Visible = False
            deDatum.Visible = False
            GroupControlPoreski.Visible = False
            lblPozivNaBroj.Visible = False
            txtPozivNaBroj.Visible = False
            ceObrisiPrethodne.Visible = False
            ceZdrNezZbirno.Visible = False
            cboVrstaKreiranja.Visible = False
            lblTip.Text = ""
            ceZdrNezZbirno.Text = "ZDR.,NEZ. " & LR(2250)
        ElseIf myPosiljalac = 3 Then
            Me.Text = LR(3001)
            cboVrstaKreiranja.Visible = False

            colPLZ_DIO.Visible = False
            colENTITET.Visible = False

            lblTip.Text = ""
            ceZdrNezZbirno.Text = "NEZ. " & LR(2250)
        End If

        btnIzlaz.Text = LR(56, 1)
        btnKreiraj.Text = LR(508, 0)

        GroupControlPoreski.Text = LR(965)

        lblMjesto.Text = LR(691)
        lblDatum.Text = LR(261)
        lblPozivNaBroj.Text = LR(699)

        lblOdDatuma.Text = LR(568)
        lblDoDatuma.Text = LR(569)

        ceObrisiPrethodne.Text = LR(1166)

        ceJIBObrJed.Text = "JIB " & LR(1003)

    End Sub

    ''' <summary>
    ''' Every mode binds to the same grid columns, so each source must expose PLZ_* column names.
    ''' Mode 3 gets them by renaming in PopulateGridVolonteri.
    ''' </summary>
    Private Sub PopulateGrid()
        Call SetHourGlass(True)
        Dim myDT As New DataTable
        If myPosiljalac = 0 Then
            myDT = classPlateZAG.PopulateGridZag(1)
            GCC.DataSource = myDT
        ElseIf myPosiljalac = 1 Then
            myDT = classUgovoriOD.PopulateGridVirmana()
            GCC.DataSource = myDT
        ElseIf myPosiljalac = 2 Then
            myDT = PopulateGridEvidencija()
            GCC.DataSource = myDT
        ElseIf myPosiljalac = 3 Then
            myDT = PopulateGridVolonteri()
            GCC.DataSource = myDT
        End If
        myDT.Dispose()
        Call SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' Only left clicks on data rows (non-negative handles) re-propose the dates. Moving focus with
    ''' the keyboard leaves the date editors unchanged.
    ''' </summary>
    Private Sub GVObracuni_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gView.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If e.RowHandle >= 0 Then
                Call PredloziStaMozes(e.RowHandle)
            End If
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnKreiraj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKreiraj.Click
        Call Kreiraj()
    End Sub

    ''' <summary>
    ''' Fills deOdDatuma and deDoDatuma with the first and last day of the month held in row iRow.
    ''' The user can still edit both before Kreiraj reads them.
    ''' </summary>
    Private Sub PredloziStaMozes(ByVal iRow As Integer)
        Dim myMjesec, myGodina As Integer
        Dim myDatum As Date

        If myPosiljalac = 0 OrElse myPosiljalac = 2 OrElse myPosiljalac = 3 Then
            myMjesec = CInt(gView.GetRowCellValue(iRow, colPLZ_MJESEC))
            ' In modes 0, 2 and 3 the month column is offset by 800. For example, PLZ_MJESEC 802
            ' with PLZ_GODINA 2023 gives month 2, so the range is 1 to 28 February. A value that
            ' does not land in 1–12 makes the Date constructor throw.
            myMjesec = myMjesec - 800

            myGodina = CInt(gView.GetRowCellValue(iRow, colPLZ_GODINA))

            ' The date is built from year, month and day directly, so it does not depend on the
            ' current culture.
            myDatum = New Date(myGodina, myMjesec, 1)
            deOdDatuma.EditValue = FMDT(myDatum, DateFormat.ShortDate)

            ' DaysInMonth accounts for leap years, so February 2024 ends on the 29th.
            myDatum = New Date(myGodina, myMjesec, Date.DaysInMonth(myGodina, myMjesec))
            deDoDatuma.EditValue = FMDT(myDatum, DateFormat.ShortDate)
        Else
            ' Mode 1 reads a date-typed column and keeps only its month and year. The day part is
            ' ignored.
            myMjesec = Month(CDate(gView.GetRowCellValue(iRow, colMJESEC)))
            myGodina = Year(CDate(gView.GetRowCellValue(iRow, colMJESEC)))

            myDatum = New Date(myGodina, myMjesec, 1)
            deOdDatuma.EditValue = FMDT(myDatum, DateFormat.ShortDate)

            myDatum = New Date(myGodina, myMjesec, Date.DaysInMonth(myGodina, myMjesec))
            deDoDatuma.EditValue = FMDT(myDatum, DateFormat.ShortDate)
        End If

    End Sub

    Private Sub PopulateCboVrsteKreiranja()
        For Each myString As String In nizVrsteKreiranja
            cboVrstaKreiranja.Properties.Items.Add(myString)
        Next

        ' Index 0 is preselected. Mode 3 hides the combo, so index 0 is always what
        ' Volonteri_Virmani sends.
        cboVrstaKreiranja.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Uses the auto-login credentials and the endpoint resolved for SolreRel. On an exception the
    ''' client is aborted and the empty table created here is returned. A non-empty myERR is shown,
    ''' but the service table is still returned.
    ''' </summary>
    Private Function PopulateGridEvidencija() As DataTable
        Dim myDT As New DataTable("Evidencija")
        Dim myERR As String = ""

        Dim myclient As New LineWin.SolreRel.SolreRelClient
        myclient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myclient.ClientCredentials.UserName.Password = gAutoLoginPassword
        myclient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            myDT = myclient.Evidencija_PopulatePeriod_Za_Obracun(gFirmaGUID, gLanguage, myERR).Tables(0)
            myclient.Close()
            If myERR <> "" Then
                WarningMessage(myERR)
            End If
        Catch ex As Exception
            myclient.Abort()
            GlobalServiceMessage("PlateEvidencijaForm_PopulateGridPeriod", ex.ToString)
        End Try

        Return myDT
    End Function

    ''' <summary>
    ''' Makes two SolreRel calls in sequence, a data check and then the creation, each on its own
    ''' client. Creation runs only if the check returns no error and no problem text.
    ''' </summary>
    Private Sub Evidencija_Plate_Kreiraj()
        Dim iStr As String = ""
        Dim myERR As String = ""

        Dim iGodina, iMjesec, iDio, iEntitet As Int16
        Try
            iGodina = CShort(gView.GetFocusedRowCellValue(colPLZ_GODINA))
            iMjesec = CShort(gView.GetFocusedRowCellValue(colPLZ_MJESEC))
            iDio = CShort(gView.GetFocusedRowCellValue(colPLZ_DIO))
            iEntitet = CShort(gView.GetFocusedRowCellValue(colPLZ_ENTITET))
        Catch
            iGodina = 0
        End Try

        If iGodina = 0 Then
            WarningMessage(LR(175))
            Exit Sub
        End If


        Dim myClient As New LineWin.SolreRel.SolreRelClient
        myClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        myClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            ' The check takes year, month and part but not iEntitet.
            iStr = myClient.Evidencija_Plate_Kreiraj_ProvjeraPodataka(gFirmaGUID, gLanguage, iGodina, iMjesec, iDio, myERR)
            myClient.Close()
            If myERR <> "" Then
                WarningMessage(myERR)
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage("Evidencija_Plate_Kreiraj_ProvjeraPodataka", ex.ToString)
            Exit Sub
        End Try

        ' Non-empty text from the check is shown in MyNotePad, and creation is skipped.
        If iStr <> "" Then
            MyNotePad(iStr)
            Exit Sub
        End If

        Dim myClient1 As New LineWin.SolreRel.SolreRelClient
        myClient1.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myClient1.ClientCredentials.UserName.Password = gAutoLoginPassword
        myClient1.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            ' The creation call also passes iEntitet. Any text it returns is shown as a warning,
            ' and the callback still runs afterwards.
            iStr = myClient1.Evidencija_Plate_Kreiraj(gFirmaGUID, gLanguage, iGodina, iMjesec, iDio, iEntitet)
            myClient1.Close()
            If myERR <> "" Then
                GlobalServiceMessage("Evidencija_Plate_Kreiraj", myERR)
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage("Evidencija_Plate_Kreiraj", ex.Message)
            Exit Sub
        End Try

        If iStr <> "" Then
            WarningMessage(iStr)
        End If

        ' Without a callback the form stays open after creating.
        If MyVirmaniCallBack IsNot Nothing Then
            MyVirmaniCallBack()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Renames the VZ_* columns to the PLZ_* names bound by the grid columns. The rename throws if
    ''' classVOL's table lacks any of them.
    ''' </summary>
    Private Function PopulateGridVolonteri() As DataTable
        Dim myDT As New DataTable
        myDT = classVOL.PopulateGridZag()

        myDT.Columns("VZ_GODINA").ColumnName = "PLZ_GODINA"
        myDT.Columns("VZ_MJESEC").ColumnName = "PLZ_MJESEC"
        myDT.Columns("VZ_ID").ColumnName = "PLZ_ID"

        Return myDT
    End Function

    ''' <summary>
    ''' Works like mode 0, but with no JIB option. It needs a focused row, and reads its ID from
    ''' colPLZ_IDzag, which holds the renamed VZ_ID.
    ''' </summary>
    Private Sub Volonteri_Virmani()

        If gView.RowCount = 0 OrElse gView.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If classVirmani.KreiranjeVirmanaIzVolontera(CInt(gView.GetRowCellValue(gView.FocusedRowHandle, colPLZ_IDzag)),
                                                    txtMjesto.Text,
                                                    CDate(deDatum.EditValue),
                                                    CDate(deOdDatuma.EditValue),
                                                    CDate(deDoDatuma.EditValue),
                                                    txtPozivNaBroj.Text,
                                                    CShort(cboVrstaKreiranja.SelectedIndex),
                                                    ceObrisiPrethodne.Checked,
                                                    ceZdrNezZbirno.Checked) = True Then

            SetHourGlass(True)

            ' Any open fVirmani is closed first, so the new VirmaniForm is the only instance under
            ' the same MDI parent.
            If fVirmani IsNot Nothing Then
                fVirmani.Close()
            End If

            fVirmani = New VirmaniForm
            fVirmani.MdiParent = Me.MdiParent
            fVirmani.Show()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Every mode requires at least one row and a focused row. After that, each mode reads its own
    ''' inputs: mode 0 adds the JIB checkbox, mode 1 omits the creation type, and mode 2 reads only
    ''' the grid.
    ''' </summary>
    Private Sub Kreiraj()

        If gView.RowCount = 0 OrElse gView.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If myPosiljalac = 0 Then ' plate
            If classVirmani.KreiranjeVirmanaIzPlata(CInt(gView.GetRowCellValue(gView.FocusedRowHandle, colPLZ_IDzag)),
                                                    txtMjesto.Text,
                                                    CDate(deDatum.EditValue),
                                                    CDate(deOdDatuma.EditValue),
                                                    CDate(deDoDatuma.EditValue),
                                                    txtPozivNaBroj.Text,
                                                    CShort(cboVrstaKreiranja.SelectedIndex),
                                                    ceObrisiPrethodne.Checked,
                                                    ceZdrNezZbirno.Checked,
                                                    ceJIBObrJed.Checked) = True Then

                SetHourGlass(True)

                If fVirmani IsNot Nothing Then
                    fVirmani.Close()
                End If

                fVirmani = New VirmaniForm
                fVirmani.MdiParent = Me.MdiParent
                fVirmani.Show()
                Me.Close()

            End If
        ElseIf myPosiljalac = 1 Then
            Dim iRow As Integer
            Dim myUgovorID As Integer
            Dim myStr As String = String.Empty

            ' Mode 1 is driven by the selection. Two or more selected rows are joined into a comma
            ' list, so IDs 12, 15 and 20 give "12,15,20". Exactly one selected row uses the
            ' focused row's ID.
            iRow = gView.SelectedRowsCount
            If iRow = 0 Then
                WarningMessage(LR(175))
                Exit Sub
            ElseIf iRow > 1 Then
                ' iRow is reused as the loop variable over row handles, after holding the count.
                For Each iRow In gView.GetSelectedRows()
                    myUgovorID = CInt(gView.GetRowCellValue(iRow, colPLZ_IDzag))
                    If String.IsNullOrWhiteSpace(myStr) Then
                        myStr = CStr(myUgovorID)
                    Else
                        myStr = myStr & "," & CStr(myUgovorID)
                    End If
                Next
            Else
                myUgovorID = CInt(gView.GetRowCellValue(gView.FocusedRowHandle, colPLZ_IDzag))
                myStr = CStr(myUgovorID)
            End If

            If classVirmani.KreiranjeVirmanaIzUgovora(myStr,
                                                      txtMjesto.Text,
                                                      CDate(deDatum.EditValue),
                                                      CDate(deOdDatuma.EditValue),
                                                      CDate(deDoDatuma.EditValue),
                                                      txtPozivNaBroj.Text,
                                                      ceObrisiPrethodne.Checked,
                                                      ceZdrNezZbirno.Checked) = True Then

                SetHourGlass(True)

                If fVirmani IsNot Nothing Then
                    fVirmani.Close()
                End If

                fVirmani = New VirmaniForm
                fVirmani.MdiParent = Me.MdiParent
                fVirmani.Show()

                ' Mode 1 notifies the caller after opening VirmaniForm and before closing this
                ' form.
                If MyVirmaniCallBack IsNot Nothing Then
                    MyVirmaniCallBack()
                End If

                Me.Close()
            End If

        ElseIf myPosiljalac = 2 Then
            ' Mode 2 relies only on the focused row's values, which is why RESURSI hides the
            ' place, date and reference inputs.
            Evidencija_Plate_Kreiraj()
        ElseIf myPosiljalac = 3 Then
            Volonteri_Virmani()
        End If
    End Sub

End Class
