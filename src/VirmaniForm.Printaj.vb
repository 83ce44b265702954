' Drives a form that lists records in a grid and switches to a tabbed editor for adding or
' changing one. LockBasicWindow toggles between the list layout and the editor layout. Novi and
' Izmjeni clear the editor fields or fill them from the focused grid row, and Brisi removes
' single, multiple or grouped rows through classVirmani after a yes/no prompt. Printaj passes the
' selected record IDs to a report or previews the grid component, while PrintajDOS lays each
' selected record out as fixed-column plain text and copies it to a port read from the user's
' registry. Form-level state ties these steps together: isNew, myID, myRowIndex, isLockedWindow
' and the selektiranO selection.
Imports System.Text
Imports System.IO
Imports System.Threading

Imports Microsoft.Win32

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class VirmaniForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' True switches to the editor layout: the grid is hidden, the tab control is shown, and only
    ''' the edit and exit buttons stay visible. False restores the list layout with new, edit,
    ''' delete, print and the options combo. Only the edit button is repositioned in both branches:
    ''' 40 px above the exit button in editor mode, or 38 px below the new button in list mode.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            btnPrintaj.Visible = False
            ' isLockedWindow records which layout is active so other form code can tell editor
            ' mode from list mode.
            isLockedWindow = True
            lblTIP.Text = myTip2

            xTC.Location = New Point(12, 95)

            GControl.Visible = False
            xTC.Visible = True

            btnNovi.Visible = False

            btnIzmjeni.Enabled = True
            btnIzmjeni.Visible = True
            btnIzmjeni.Location = New Point(btnIzlaz.Left, btnIzlaz.Top - 40)
            btnIzmjeni.Text = LR(162, 0)

            btnBrisi.Visible = False

            btnIzlaz.Text = LR(15, 0)
            comboOpcije.Visible = False
        Else
            isLockedWindow = False
            lblTIP.Text = myTip

            GControl.Visible = True
            xTC.Visible = False

            btnNovi.Visible = True
            btnIzmjeni.Enabled = True
            btnIzmjeni.Visible = True
            btnIzmjeni.Location = New Point(btnIzlaz.Left, btnNovi.Top + 38)
            btnIzmjeni.Text = LR(158, 0)

            btnBrisi.Visible = True

            btnPrintaj.Visible = True
            btnPrintaj.Text = LR(160, 0)

            btnIzlaz.Text = LR(56, 1)
            comboOpcije.Visible = True
        End If

        ' Focus is chosen from isNew as it is at call time. Novi and Izmjeni set isNew only after
        ' calling this method, and then move focus to the first editor field themselves.
        If isNew Then
            btnNovi.Focus()
        Else
            GControl.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Resets every editor field. The amount editor gets a zero formatted with two decimals instead
    ''' of an empty string, and SelectedIndex -1 leaves the type combo with no selection.
    ''' </summary>
    Private Sub ClearFields()
        txtVI_UPLATIO.Text = ""
        txtVI_SVRHA.Text = ""
        txtVI_PRIM.Text = ""
        txtVI_MJESTO.Text = ""
        txtVI_DATUM.Text = ""
        txtVI_RAC1.Text = ""
        txtVI_RAC2.Text = ""
        ceVI_KM.Text = FormatNumber(0, 2)
        txtVI_HITNO.Text = ""
        txtVI_BPO.Text = ""
        txtVI_VRSTAU.Text = ""
        txtVI_VRSTAP.Text = ""
        txtVI_OPCINA.Text = ""
        txtVI_BUORG.Text = ""
        txtVI_PNB.Text = ""
        txtVI_OD.Text = ""
        txtVI_DO.Text = ""
        cboTipVirmana.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Does nothing unless the new button is enabled. The form enters editor mode with empty
    ''' fields, and myID takes a fresh value from NewInt(), so a later save can treat the record as
    ''' new through isNew = True.
    ''' </summary>
    Private Sub Novi()
        If btnNovi.Enabled Then
            LockBasicWindow(True)

            ClearFields()

            txtVI_UPLATIO.Enabled = True
            txtVI_UPLATIO.Select()
            txtVI_UPLATIO.Focus()

            isNew = True
            myID = NewInt()
            ' myRowIndex is reset because there is no grid row behind a new record.
            myRowIndex = 0
        End If
    End Sub

    Private Sub Izmjeni()
        If btnIzmjeni.Enabled Then

            ' Negative handles in a DevExpress grid are group rows or no row, so editing starts
            ' only from a real data row.
            If GView.FocusedRowHandle >= 0 Then
                ClearFields()
                ' The record ID is read before the layout switch so that myID identifies the row
                ' being edited.
                myID = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_VIRMANID))

                LockBasicWindow(True)

                txtVI_UPLATIO.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_UPLATIO))
                txtVI_SVRHA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_SVRHA))
                txtVI_PRIM.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_PRIM))
                txtVI_MJESTO.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_MJESTO))
                ' Date editors receive EditValue through NullToDatumPrazan rather than Text, so a
                ' null database date becomes that helper's empty-date value.
                txtVI_DATUM.EditValue = NullToDatumPrazan(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_DATUM))
                txtVI_RAC1.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_RAC1))
                txtVI_RAC2.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_RAC2))
                ceVI_KM.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, colVI_KM)
                txtVI_HITNO.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_HITNO))
                txtVI_BPO.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_BPO))
                txtVI_VRSTAU.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_VRSTAU))
                txtVI_VRSTAP.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_VRSTAP))
                txtVI_OPCINA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_OPCINA))
                txtVI_BUORG.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_BUORG))
                txtVI_PNB.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_PNB))
                txtVI_OD.EditValue = NullToDatumPrazan(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_OD))
                txtVI_DO.EditValue = NullToDatumPrazan(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_DO))
                ' The stored type value is used directly as the combo index, so the combo's item
                ' order must match the stored numbering.
                cboTipVirmana.SelectedIndex = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_TIPVIRMANA))

                ' The handle is remembered so the caller can find this grid row again after
                ' saving.
                myRowIndex = GView.FocusedRowHandle

                txtVI_UPLATIO.Select()
                txtVI_UPLATIO.Focus()

                isNew = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletion has three cases. If the focused row is a group row, every record of that group's
    ''' type is deleted. If one or no rows are checked, the focused record is deleted. If several
    ''' rows are checked, each checked record is deleted and the grid is reloaded.
    ''' </summary>
    Private Sub Brisi()
        If btnBrisi.Enabled Then
            If GView.RowCount <> 0 Then
                myRowIndex = GView.FocusedRowHandle

                Dim isGrupa As Boolean = GView.IsGroupRow(myRowIndex)
                Dim grupaTip As Integer = 0
                Dim brojOznacenih As Integer
                Dim myBrisiID As String
                Dim poruka As String

                If isGrupa Then
                    myBrisiID = CStr(GView.GetGroupRowValue(myRowIndex))
                    poruka = LR(2362, -1) & " " & LR(2637, -1) & " " & myBrisiID
                    ' The type code is taken from the group's first data row, because the group
                    ' row itself only exposes its display value.
                    grupaTip = CInt(GView.GetRowCellValue(GView.GetDataRowHandleByGroupRowHandle(myRowIndex), colVI_TIPVIRMANA))
                Else
                    brojOznacenih = selektiranO.SelectedCount
                    If brojOznacenih <= 1 Then
                        myBrisiID = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_VIRMANID))
                        poruka = CStr(LR(2362, -1) & " " & LR(2637, -1) & " " & GView.GetRowCellValue(GView.FocusedRowHandle, colVI_SVRHA))
                    Else
                        myBrisiID = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colVI_VIRMANID))
                        poruka = LR(1469, -1)
                    End If
                End If

                ' The answer is read back from gYesNo; anything other than NO proceeds with
                ' deletion.
                ShowYesNo(poruka, "", "lorneTra EDI", False)
                If gYesNo <> ENUM_YES_NO.NO Then
                    If isGrupa Then
                        If myBrisiID <> Nothing AndAlso classVirmani.BrisiGrupuPoTipu(CShort(grupaTip)) Then
                            ' Child rows are removed from the last to the first so that deleting
                            ' one does not shift the indices of those still to be removed.
                            For j As Integer = GView.GetChildRowCount(myRowIndex) - 1 To 0 Step -1
                                GView.DeleteRow(GView.GetChildRowHandle(myRowIndex, j))
                            Next
                        End If
                    Else
                        brojOznacenih = selektiranO.SelectedCount
                        If brojOznacenih <= 1 Then
                            ' The grid row is removed only when classVirmani.Brisi reports
                            ' success, which keeps the grid in step with the stored data.
                            If myBrisiID <> "" AndAlso classVirmani.Brisi(CInt(myBrisiID)) Then
                                GView.DeleteRow(myRowIndex)

                                ' After a deletion the previous row is selected; nothing is
                                ' selected when the first row was removed or the grid is now
                                ' empty.
                                If myRowIndex > 0 And GView.RowCount > 0 Then
                                    GView.SelectRow(myRowIndex - 1)
                                End If
                            End If
                        Else
                            ' The result of each Brisi call is not checked here. PopulateGrid then
                            ' reloads the grid, so it shows whatever actually remains.
                            For brojOznacenih = 0 To selektiranO.SelectedCount - 1
                                classVirmani.Brisi(CInt(CType(selektiranO.GetSelectedRow(brojOznacenih), DataRowView).Row("VI_VIRMANID")))
                            Next
                            PopulateGrid()
                        End If
                    End If

                    ' Button states are recalculated after any deletion, since the row count may
                    ' now be zero.
                    ButtonsEnabled()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Nacin selects the output: 0 and 2 open two different XtraReport classes fed with the
    ''' selected IDs, and 1 previews the grid component itself with a custom footer.
    ''' </summary>
    Private Sub Printaj(ByVal Nacin As Short)
        Dim selRowCount As Integer
        selRowCount = selektiranO.SelectedCount
        ' With nothing checked, a warning is shown and no output is produced.
        If selRowCount = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim builder As New StringBuilder()
        Dim r As DataRow
        Dim mySelectedRow As String = "0"

        ' Column filters are cleared before the checked rows are read.
        GView.ClearColumnsFilter()

        ' Builds a comma-separated ID list with no trailing comma; checked IDs 5, 12 and 40 give
        ' "5,12,40".
        For i As Integer = 0 To selektiranO.SelectedCount - 1
            r = CType(selektiranO.GetSelectedRow(i), DataRowView).Row
            If builder.Length = 0 Then
                builder.Append(r.Item("VI_VIRMANID"))
            Else
                builder.Append("," & r.Item("VI_VIRMANID"))
            End If
        Next

        mySelectedRow = builder.ToString

        Select Case Nacin
            Case 0
                Dim Rizvjestaj As XtraReport = New ALVirmaniReport(mySelectedRow)
                Dim pt As New ReportPrintTool(Rizvjestaj, False)
                pt.ShowRibbonPreview()
                Exit Sub
            Case 1
                Dim formSpis As String = "lorneTra EDI - " & GetFirma.FirmaIme
                Dim BaseName As String = Me.Text
                Dim version As String = My.Application.Info.Copyright
                ' This is the DevExpress page-info placeholder, which the print engine expands to
                ' the current page number and page count.
                Dim pages As String = "[Page # of Pages #]"
                ' Only the first letter of the surname is printed; an empty surname prints none.
                Dim user As String = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
                ' When the company setting asks for dates on documents, the current date and time
                ' are appended after the user's initial.
                If GetFirma.DatumNaDokumentima Then
                    user = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " & Now
                Else
                    user = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
                End If
                Dim pf As PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, PageHeaderFooter)
                pf.Header.Content.Clear()
                pf.Footer.Content.Clear()
                pf.Footer.Content.AddRange(New String() {version, pages, user})
                PrintableComponent1.CreateDocument()
                PrintableComponent1.ShowRibbonPreview(MyBase.LookAndFeel)
            Case 2
                Dim Rizvjestaj As XtraReport = New ALVirmaniReportBlank(mySelectedRow)
                Dim pt As New ReportPrintTool(Rizvjestaj, False)
                pt.ShowRibbonPreview()
                Exit Sub
        End Select

    End Sub


    ''' <summary>
    ''' Writes each checked record as fixed-width text lines for a pre-printed form. HRH blank lines
    ''' come before each record and HRF blank lines after it. The result is written to a temporary
    ''' file and copied to a port name read from the registry.
    ''' </summary>
    Private Sub PrintajDOS()
        Dim selRowCount As Integer = 0
        selRowCount = selektiranO.SelectedCount
        If selRowCount = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim builder As New StringBuilder()
        Dim r As DataRow

        Dim mySelectedRow As String = ""
        Dim tekst As String = ""
        Dim tekst2 As String = ""
        Dim dan As String = ""
        Dim mjesec As String = ""
        Dim godina As String = ""
        Dim myPort As String = ""
        Dim HRH As Integer = 0
        Dim HRF As Integer = 0

        Dim registryKey As RegistryKey = Nothing
        Dim registryValue As String = "0"

        ' If the key is missing, OpenSubKey returns Nothing and GetValue throws, so the Catch
        ' applies the same default as a missing value.
        Try
            registryKey = Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", False)
            registryValue = CStr(registryKey.GetValue("VirmaniDOS_Port", "LPT1"))
        Catch ex As Exception
            registryValue = "LPT1"
        End Try
        If registryKey IsNot Nothing Then registryKey.Close()
        myPort = registryValue


        Try
            registryKey = Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", False)
            registryValue = CStr(registryKey.GetValue("VirmaniDOS_Header", "0"))
        Catch ex As Exception
            registryValue = "0"
        End Try
        If registryKey IsNot Nothing Then registryKey.Close()
        ' The header and footer line counts come from registry strings; a missing key or value
        ' gives 0 header lines and 2 footer lines.
        HRH = CShort(registryValue)


        Try
            registryKey = Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", False)
            registryValue = CStr(registryKey.GetValue("VirmaniDOS_Footer", "2"))
        Catch ex As Exception
            registryValue = "2"
        End Try
        HRF = CShort(registryValue)
        If registryKey IsNot Nothing Then registryKey.Close()

        GView.ClearColumnsFilter()

        For i As Integer = 0 To selektiranO.SelectedCount - 1
            r = CType(selektiranO.GetSelectedRow(i), DataRowView).Row

            tekst = ""

            ' A count of zero leaves the loop body unrun and adds no blank lines.
            For j As Integer = 1 To HRH
                tekst += vbCrLf
            Next

            '12 red
            tekst2 = NullToPrazno(r.Item("VI_UPLATIO"))
            If tekst2.Length > 30 Then tekst2 = tekst2.Substring(0, 30)
            ' Long text is split into 30-character slices over up to three lines, each uppercased
            ' and padded to 30 columns. A 70-character payer fills characters 0–29 on this line,
            ' 30–59 on the next, and 60–69 padded to 30 on the third. Anything past 90 characters
            ' is dropped.
            tekst += tekst2.ToString.PadRight(30).ToUpper & vbCrLf

            '13
            tekst2 = NullToPrazno(r.Item("VI_UPLATIO"))
            If tekst2.Length > 30 Then
                tekst2 = tekst2.Substring(30)
                If tekst2.Length > 30 Then
                    tekst2 = tekst2.Substring(0, 30)
                End If
            Else
                tekst2 = ""
            End If
            ' Twelve spaces separate the payer column from the first account number, which
            ' SpejsirajRN spreads into spaced digit groups.
            tekst += tekst2.ToString.PadRight(30).ToUpper & "            " & SpejsirajRN(NullToPrazno(r.Item("VI_RAC1"))) & vbCrLf

            '14
            tekst2 = NullToPrazno(r.Item("VI_UPLATIO"))
            If tekst2.Length > 60 Then
                tekst2 = tekst2.Substring(60)
                If tekst2.Length > 30 Then
                    tekst2 = tekst2.Substring(0, 30)
                End If
            Else
                tekst2 = ""
            End If
            tekst += tekst2.ToString.PadRight(30).ToUpper & "            " & vbCrLf


            ' The purpose text uses two 30-character lines, and anything past 60 characters is
            ' dropped. The second account number sits beside the first of these lines.
            tekst2 = NullToPrazno(r.Item("VI_SVRHA"))
            If tekst2.Length > 30 Then tekst2 = tekst2.Substring(0, 30)
            tekst += tekst2.ToString.PadRight(30).ToUpper & "            " & SpejsirajRN(NullToPrazno(r.Item("VI_RAC2"))) & vbCrLf

            tekst2 = NullToPrazno(r.Item("VI_SVRHA"))
            If tekst2.Length > 30 Then
                tekst2 = tekst2.Substring(30)
                If tekst2.Length > 30 Then
                    tekst2 = tekst2.Substring(0, 30)
                End If
            Else
                tekst2 = ""
            End If
            tekst += tekst2.ToString.PadRight(30).ToUpper & vbCrLf & vbCrLf


            'stupac iznos " = "
            tekst2 = " = " & FormatNumber(NullToNula(r.Item("VI_KM")), -1)

            '17 prazan redak + iznos
            tekst += tekst2.PadLeft(70) & vbCrLf

            '18 stupac PRIM
            tekst2 = NullToPrazno(r.Item("VI_PRIM"))
            If tekst2.Length > 30 Then tekst2 = tekst2.Substring(0, 30)
            tekst += tekst2.ToString.PadRight(30).ToUpper & vbCrLf

            '19 stupac PRIM
            tekst2 = NullToPrazno(r.Item("VI_PRIM"))
            If tekst2.Length > 30 Then
                tekst2 = tekst2.Substring(30)
                If tekst2.Length > 30 Then
                    tekst2 = tekst2.Substring(0, 30)
                End If
            Else
                tekst2 = ""
            End If
            tekst += tekst2.ToString.PadRight(30).ToUpper & vbCrLf

            '20 stupac PRIM
            tekst2 = NullToPrazno(r.Item("VI_PRIM"))
            If tekst2.Length > 60 Then
                tekst2 = tekst2.Substring(60)
                If tekst2.Length > 30 Then
                    tekst2 = tekst2.Substring(0, 30)
                End If
            Else
                tekst2 = ""
            End If
            tekst += tekst2.ToString.PadRight(30).ToUpper & "              " & SpejsirajBPO(NullToPrazno(r.Item("VI_BPO"))) & vbCrLf


            tekst += vbCrLf

            '22
            tekst2 = NullToPrazno(r.Item("VI_MJESTO")).ToUpper
            ' The place is uppercased and cut to 15 characters, then starts at column 11 after ten
            ' spaces.
            If tekst2.Length > 15 Then
                tekst2 = tekst2.Substring(0, 15)
            End If
            tekst += "          " & tekst2.PadRight(15)


            '234 DATUM
            tekst2 = NullToPrazno(r.Item("VI_DATUM"))
            ' A date prints as a two-digit day, two spaces, a two-digit month, one space and the
            ' year's last two digits. An empty date prints as eight spaces.
            If tekst2 = "" Then
                tekst2 = "        "
            Else
                dan = DateAndTime.Day(CDate(r.Item("VI_DATUM"))).ToString.PadLeft(2, "0"c)
                mjesec = Month(CDate(r.Item("VI_DATUM"))).ToString.PadLeft(2, "0"c)
                godina = Year(CDate(r.Item("VI_DATUM"))).ToString.Substring(2, 2)
                tekst2 = dan & "  " & mjesec & " " & godina
            End If
            tekst += tekst2

            '25
            tekst2 = NullToPrazno(r.Item("VI_OD"))
            If tekst2 <> "" Then
                dan = DateAndTime.Day(CDate(r.Item("VI_OD"))).ToString.PadLeft(2, "0"c)
                mjesec = Month(CDate(r.Item("VI_OD"))).ToString.PadLeft(2, "0"c)
                godina = Year(CDate(r.Item("VI_OD"))).ToString.Substring(2, 2)
                tekst2 = dan & "  " & mjesec & " " & godina
            End If
            ' An empty start date stays an empty string here, so PadLeft(41) prints only spaces in
            ' its place.
            tekst += tekst2.PadLeft(41) & vbCrLf

            '26 VRSTA PRIHODA
            tekst2 = SpejsirajVP(NullToPrazno(r.Item("VI_VRSTAP")))
            ' Padding to 58 right-aligns the spaced field so that it ends at column 58.
            tekst2 = tekst2.PadLeft(58)
            tekst += tekst2 & vbCrLf


            tekst2 = NullToPrazno(r.Item("VI_DO"))
            If tekst2 <> "" Then
                dan = DateAndTime.Day(CDate(r.Item("VI_DO"))).ToString.PadLeft(2, "0"c)
                mjesec = Month(CDate(r.Item("VI_DO"))).ToString.PadLeft(2, "0"c)
                godina = Year(CDate(r.Item("VI_DO"))).ToString.Substring(2, 2)
                tekst2 = dan & "  " & mjesec & " " & godina
            End If
            ' The end date uses the same date format as above, right-aligned to column 75 on a
            ' line of its own.
            tekst2 = tekst2.PadLeft(75)
            tekst += tekst2 & vbCrLf
            tekst += vbCrLf

            '29
            tekst2 = Spejsiraj(NullToPrazno(r.Item("VI_OPCINA")))
            ' The field printed with PadLeft(51) continues on the same line as the PadLeft(27)
            ' field that follows. Both are right-aligned within their own widths.
            tekst += tekst2.PadLeft(51)

            '32
            tekst2 = SpejsirajBUORG(NullToPrazno(r.Item("VI_BUORG")))
            tekst += tekst2.PadLeft(27) & vbCrLf
            tekst += vbCrLf

            '34
            tekst2 = SpejsirajPNB(NullToPrazno(r.Item("VI_PNB")))
            tekst += tekst2.PadLeft(56) & vbCrLf

            For j As Integer = 1 To HRF
                tekst += vbCrLf
            Next
            builder.AppendLine(tekst)
        Next

        ' A fixed temporary name is reused on each run. If an old file cannot be deleted, a name
        ' carrying nNow()'s result is used instead, so the write does not hit the locked file.
        Dim myTempFile As String = Path.GetTempPath + "Virman_loc.txt"

        If File.Exists(myTempFile) Then
            Try
                File.Delete(myTempFile)
            Catch ex As Exception
                myTempFile = Path.GetTempPath + "Virman_loc_" + nNow() + ".txt"
            End Try
        End If

        mySelectedRow = ""
        mySelectedRow = builder.ToString()


        ' The whole text passes through XYFisk before it is written, so the file holds that
        ' function's output, not the raw layout.
        mySelectedRow = XYFisk(mySelectedRow, True)

        File.WriteAllText(myTempFile, mySelectedRow)

        Try
            ' The registry port name (LPT1 by default) is the copy destination. Any failure is
            ' shown to the user in a message box and is not rethrown.
            File.Copy(myTempFile, myPort, True)
            Thread.Sleep(100)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Adds a space after every character: "123" becomes "1 2 3 ", and an empty input returns an
    ''' empty string.
    ''' </summary>
    Private Function Spejsiraj(ByVal Ulaz As String) As String
        Dim Izlaz As String = ""
        Ulaz = NullToPrazno(Ulaz)

        For i As Integer = 0 To Ulaz.Length - 1
            Izlaz &= Ulaz.Substring(i, 1) & " "
        Next

        Return Izlaz
    End Function

    ''' <summary>
    ''' Like Spejsiraj, but an extra space follows characters at indexes 1, 3, 5, 7, 11, 13 and 15.
    ''' Index 9 gets none. "1234" becomes "1 2  3 4  ".
    ''' </summary>
    Private Function SpejsirajRN(ByVal Ulaz As String) As String
        Dim Izlaz As String = ""
        Ulaz = NullToPrazno(Ulaz)

        For i As Integer = 0 To Ulaz.Length - 1
            Izlaz &= Ulaz.Substring(i, 1) & " "
            If i = 1 Then
                Izlaz &= " "
            ElseIf i = 3 Then
                Izlaz &= " "
            ElseIf i = 5 Then
                Izlaz &= " "
            ElseIf i = 7 Then
                Izlaz &= " "
            ElseIf i = 9 Then

            ElseIf i = 11 Then
                Izlaz &= " "
            ElseIf i = 13 Then
                Izlaz &= " "
            ElseIf i = 15 Then
                Izlaz &= " "

            End If
        Next

        Return Izlaz
    End Function

    ''' <summary>
    ''' Adds a space after every character plus one extra after the third: "12345" becomes "1 2 3  4
    ''' 5 ".
    ''' </summary>
    Private Function SpejsirajVP(ByVal Ulaz As String) As String
        Dim Izlaz As String = ""
        Ulaz = NullToPrazno(Ulaz)

        For i As Integer = 0 To Ulaz.Length - 1
            Izlaz &= Ulaz.Substring(i, 1) & " "
            If i = 2 Then
                Izlaz &= " "
            End If
        Next

        Return Izlaz
    End Function
End Class
