' Runs a nine-page wizard that collects filter selections and three percentage values, then saves
' one row for every combination of the chosen values through classPolitike. MyPic holds the
' current page. btnNext_Click and btnPrev_Click move it, skipping pages that earlier choices or
' empty data make irrelevant, and Postavi redraws the form from MyPic and the per-page "all"
' flags. ceSVI is one "all" checkbox shared by every grid page, and ceSVI_CheckedChanged stores
' its value in the flag of the page being shown. On the last page Snimi checks the note, expands
' the selections into rows with nested loops, passes the table to classPolitike.Snimi and runs the
' optional callback.
Option Explicit On

Imports System
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.Data
Imports DevExpress.XtraEditors.Mask

Public Class PolitikeWizardForm
    ''' <summary>
    ''' The caller sets this before the form loads, and Snimi writes it to POL_KUPACDOBAVLJAC. Value
    ''' 2 starts the wizard on page 3, leaves GCTipPartnera and GCPartneri unloaded, caps the
    ''' priority at 1 and drops tip 0 from cboTip. Values 0 and 1 only choose the partner name
    ''' caption.
    ''' </summary>
    Friend MyPosiljalac As Int32 = 0
    ''' <summary>
    ''' Current page, from 1 to 9: GCTipPartnera, GCPartneri, GCProizvodjaci, GCMarka, GCGrupe,
    ''' GCRang, GCArtikal, GCSkladiste, then the GPWelcome data page.
    ''' </summary>
    Private MyPic As Int32 = 1
    ''' <summary>
    ''' Each table is filled once in PopulateGrids and bound to its grid. Snimi reads the selected
    ''' rows back through the grid views, not from these fields.
    ''' </summary>
    Private DTTipPartnera As New DataTable
    Private DTPartner As New DataTable
    Private DTProizvodjac As New DataTable
    Private DTGrupa As New DataTable
    Private DTArtikal As New DataTable
    Private DTMarka As New DataTable
    Private DTRang As New DataTable
    Private DTSkladista As New DataTable
    Private MyTitle As String = LR(1165, -1) & " - Wizard"
    ''' <summary>
    ''' For these Boolean flags, True means every value of that page is taken. Snimi then writes "%"
    ''' and Postavi disables the grid. False means only the selected rows count.
    ''' </summary>
    Private myCheckTipPartnera As Boolean = True
    Private MyCheckPartneri As Boolean = True
    Private MyCheckProizvodjaci As Boolean = True
    Private MyCheckGrupe As Boolean = True
    Private myCheckArtikli As Boolean = True
    ''' <summary>
    ''' myCheckMarka and myCheckRang have three states: 0 takes all values, 1 takes the selected
    ''' rows only, and 2 means PopulateGrids got no rows. In state 2 the page is skipped in both
    ''' directions and left out of the page count. State 2 is never cleared, because the only page
    ''' that changes the flag is never shown.
    ''' </summary>
    Private myCheckMarka As Short = 0
    Private myCheckRang As Short = 0
    Private myCheckSklad As Boolean = True
    ''' <summary>
    ''' Check-mark selection on GVArtikal. Its SelectedCount and GetSelectedRow drive the article
    ''' validation and the innermost save loop, instead of the view's own row selection.
    ''' </summary>
    Private selektArt As GridCheckMarkSelection
    ''' <summary>
    ''' Stays Nothing unless the SnimiCallback property is set. It is invoked only after a
    ''' successful save.
    ''' </summary>
    Private _SnimiCallback As RefreshDelegat

    Private Sub PolitikeWizardForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetHourGlass(True)
        ' MyPosiljalac 2 starts on page 3. btnPrev_Click clamps to 3 and Postavi disables Prev
        ' there, so pages 1 and 2 cannot be reached.
        If MyPosiljalac = 2 Then
            MyPic = 3
        End If
        Resursi()
        Postavi()
        PopulateCBO()
        PopulateGrids()
        SetHourGlass(False)
    End Sub
    Private Sub Resursi()
        Me.Text = MyTitle
        Me.CancelButton = Me.btnIzlaz
        btnIzlaz.Text = LR(56, 1)
        btnNext.Text = LR(357, 0)
        btnPrev.Text = LR(163, 0)
        GPWelcome.Text = LR(628, -1)
        lblNapomena.Text = LR(336, -1)
        lblVP.Text = LR(73, -1) & " %"
        lblMP.Text = LR(86, -1) & " %"
        lblPRO.Text = LR(88, -1) & " %"
        lblPrioritet.Text = LR(554, -1)
        chkSuperPolje.Text = "Globalni prioritet"
        lblVrijediOD.Text = LR(568, -1)
        lblVrijediDO.Text = LR(569, -1)
        lblTipPolitike.Text = LR(2637, -1)
        colTipPartnera_NAZIV.Caption = LR(257, -1)
        col_PartnerID.Caption = LR(181, -1)
        ' Any value other than 0 or 1 caps the priority at 1 and shows two dropdown rows. That
        ' matches the two entries PopulateCBO adds when MyPosiljalac is 2.
        If MyPosiljalac = 0 Then
            col_PartnerNaziv.Caption = LR(495, -1)
        ElseIf MyPosiljalac = 1 Then
            col_PartnerNaziv.Caption = LR(497, -1)
        Else
            Me.spinPrioritet.Properties.MaxValue = 1
            Me.cboTip.Properties.DropDownRows = 2
        End If
        col_PartnerTip.Caption = LR(257, -1)
        col_ProizvodjacID.Caption = LR(181, -1)
        col_ProizvodjacNaziv.Caption = LR(344, -1)
        col_GrupaNaziv.Caption = LR(341, -1)
        col_KategorijaNaziv.Caption = LR(1125, -1)

        col_ArtikalID.Caption = LR(181, -1)
        col_ArtikalNaziv.Caption = LR(346, -1)
        col_ArtikalProizvodjac.Caption = LR(344, -1)
        col_ArtikalGrupa.Caption = LR(341, -1)
        col_ArtikalMarka.Caption = LR(436, -1)
        col_ArtikalRang.Caption = LR(437, -1)

        col_ART_MARKA.Caption = LR(436, -1)
        col_ART_RANG.Caption = LR(437, -1)
        col_SKL_ID.Caption = LR(1040, -1)
        col_SKL_NAZIV.Caption = LR(336, -1)

        ' These start values match the ones btnNext_Click and Snimi put back when a field is left
        ' blank.
        ceVP.EditValue = FMDec(0, 2)
        ceMP.EditValue = FMDec(0, 2)
        cePRO.EditValue = FMDec(0, 2)
        spinPrioritet.EditValue = 1
        chkSuperPolje.Checked = False
        ceSVI.Text = LR(253, -1).ToUpper
    End Sub
    ''' <summary>
    ''' Binds cboTip to a two-column table. VM holds the strings "0" to "2", which Snimi converts to
    ''' Int32 for POL_TIP. Only DM is shown as a dropdown column.
    ''' </summary>
    Private Sub PopulateCBO()
        Dim LueCBO As LookUpColumnInfo = New LookUpColumnInfo
        Dim dt As DataTable

        dt = New DataTable()
        dt.Columns.Add("VM", Type.GetType("System.String"))
        dt.Columns.Add("DM", Type.GetType("System.String"))
        If MyPosiljalac <> 2 Then
            dt.Rows.Add(New String() {"0", classPolitike.GetTipNaziv(0)})
        End If
        dt.Rows.Add(New String() {"1", classPolitike.GetTipNaziv(1)})
        dt.Rows.Add(New String() {"2", classPolitike.GetTipNaziv(2)})

        Me.cboTip.Properties.DataSource = dt
        Me.cboTip.Properties.ValueMember = "VM"
        Me.cboTip.Properties.DisplayMember = "DM"
        LueCBO = New LookUpColumnInfo("DM", "", 80)
        Me.cboTip.Properties.Columns.Add(LueCBO)
        dt.Dispose()
        ' The default edit value must be one of the rows added above. That is why it is "1" when
        ' tip 0 was left out.
        If MyPosiljalac <> 2 Then
            Me.cboTip.EditValue = "0"
        Else
            Me.cboTip.EditValue = "1"
        End If
    End Sub

    ''' <summary>
    ''' Removes surrounding spaces, then cuts the first and last characters, so " {x} " becomes "x".
    ''' Input for which NullToPrazno yields an empty string returns an empty string. Otherwise at
    ''' least two characters must remain after trimming.
    ''' </summary>
    Private Function TrimGuid(ByVal ulaz As String) As String
        Dim RetVal As String = ""

        If NullToPrazno(ulaz) = "" Then
            RetVal = ""
        Else
            RetVal = ulaz.Trim(CType(" ", Char))
            RetVal = RetVal.Substring(1, RetVal.Length - 2)
        End If
        Return RetVal
    End Function
    Private Sub PopulateGrids()
        Dim dao As classPolitike = New classPolitike
        ' The partner-type and partner grids are loaded only for senders that can reach pages 1
        ' and 2.
        If MyPosiljalac <> 2 Then
            DTTipPartnera = dao.PopulateGridTipPartneraLINQ
            Me.GCTipPartnera.DataSource = DTTipPartnera
        End If

        DTSkladista = dao.PopulateGridSkladNeLINQ
        Me.GCSkladiste.DataSource = DTSkladista


        If MyPosiljalac <> 2 Then
            DTPartner = dao.PopulateGridPartneriLINQ
            Me.GCPartneri.DataSource = DTPartner
        End If

        DTProizvodjac = dao.PopulateGridProizvodjaciLINQ
        Me.GCProizvodjaci.DataSource = DTProizvodjac

        DTGrupa = dao.PopulateGridGrupeLINQ
        Me.GCGrupe.DataSource = DTGrupa

        DTArtikal = dao.PopulateGridArtikliLINQ
        Me.GCArtikal.DataSource = DTArtikal
        ' The selection helper is created after the data source is bound, and its check column is
        ' moved to the first position.
        Me.selektArt = New GridCheckMarkSelection(Me.GVArtikal, False)
        selektArt.CheckMarkColumn.VisibleIndex = 0

        DTMarka = dao.PopulateGridMarkaLINQ
        Me.GCMarka.DataSource = DTMarka
        ' An empty or missing result switches the page off through state 2. This must happen
        ' before any navigation, because both buttons and Postavi read the flag.
        If DTMarka Is Nothing OrElse DTMarka.Rows.Count = 0 Then
            myCheckMarka = 2
        End If

        DTRang = dao.PopulateGridRangLINQ
        Me.GCRang.DataSource = DTRang
        If DTRang Is Nothing OrElse DTRang.Rows.Count = 0 Then
            myCheckRang = 2
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Each page refuses to advance when ceSVI is off and nothing is selected. Otherwise it
        ' raises MyPic, sometimes by more than one, before calling Postavi. That order matters:
        ' Postavi sets ceSVI, and the change handler files that value under whatever MyPic is at
        ' the time.
        Select Case MyPic
            Case 1
                If Me.ceSVI.Checked = False AndAlso Me.GVTipPartnera.SelectedRowsCount = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                End If
                ' GCPartneri is offered only when all partner types are taken. A specific type
                ' list jumps straight to page 3.
                If ceSVI.Checked Then
                    MyPic += 1
                Else
                    MyPic += 2
                End If
                Postavi()
            Case 2
                If Me.ceSVI.Checked = False AndAlso Me.GVPartneri.SelectedRowsCount = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                End If
                MyPic += 1
                Postavi()
            Case 3
                If Me.ceSVI.Checked = False AndAlso Me.GWProizvodjaci.SelectedRowsCount = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                End If
                ' With no GCMarka data, page 4 is skipped and page 5 follows directly.
                If myCheckMarka = 2 Then
                    MyPic += 2
                Else
                    MyPic += 1
                End If
                Postavi()
            Case 4
                If Me.ceSVI.Checked = False AndAlso Me.GVMarka.SelectedRowsCount = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                End If
                MyPic += 1
                Postavi()
            Case 5
                If Me.ceSVI.Checked = False AndAlso Me.GVGrupe.SelectedRowsCount = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                End If
                ' With no GCRang data, page 6 is skipped. The article page 7 is offered only when
                ' ceSVI (all groups), all producers and an all-or-absent GCMarka hold. Otherwise
                ' the wizard jumps to 8 and forces myCheckArtikli to True, so Snimi writes "%" for
                ' the article. Example: specific producers give 5 + 3 = 8.
                If myCheckRang = 2 Then
                    If ceSVI.Checked And MyCheckProizvodjaci And (myCheckMarka = 0 Or myCheckMarka = 2) Then
                        MyPic = MyPic + 2
                    Else
                        MyPic = MyPic + 3
                        myCheckArtikli = True
                    End If
                Else
                    MyPic += 1
                End If
                Postavi()
            Case 6
                If Me.ceSVI.Checked = False AndAlso Me.GVRang.SelectedRowsCount = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                End If
                ' This is the same rule as on page 5. Specific values on any earlier product
                ' filter hide the article page and reset myCheckArtikli to "all".
                If ceSVI.Checked And MyCheckProizvodjaci And MyCheckGrupe And (myCheckMarka = 0 Or myCheckMarka = 2) Then
                    MyPic += 1
                Else
                    MyPic += 2
                    myCheckArtikli = True
                End If
                Postavi()
            Case 7
                ' Article selection is counted through selektArt, because GVArtikal's own
                ' selection is not used.
                If Me.ceSVI.Checked = False AndAlso selektArt.SelectedCount = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                End If
                MyPic += 1
                Postavi()
            Case 8
                If Me.ceSVI.Checked = False AndAlso Me.GVSkladiste.SelectedRowsCount = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                End If
                MyPic += 1
                Postavi()
            Case 9
                ' Blank fields get defaults before Snimi runs. If Snimi rejects a missing note,
                ' the form stays on page 9.
                If ceVP.Text = "" Then ceVP.EditValue = FMDec(0, 2)
                If ceMP.Text = "" Then ceMP.EditValue = FMDec(0, 2)
                If cePRO.Text = "" Then cePRO.EditValue = FMDec(0, 2)
                If spinPrioritet.Text = "" Then spinPrioritet.EditValue = 1
                If deVrijediOD.Text = "" Then deVrijediOD.EditValue = FMDT(CType("01-01-2000", Date), DateFormat.ShortDate)
                If deVrijediDO.Text = "" Then deVrijediDO.EditValue = FMDT(CType("01-01-2099", Date), DateFormat.ShortDate)
                Snimi()
        End Select
        ' Keeps MyPic on the last page. Snimi either closes the form or leaves it on page 9.
        If MyPic > 9 Then MyPic = 9
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Backward moves mirror the forward skips, so Prev always lands on the page that came
        ' before.
        Select Case MyPic
            Case 1
                MyPic -= 1
            Case 2
                MyPic -= 1
            Case 3
                ' When myCheckTipPartnera is False, page 2 was skipped going forward, so going
                ' back returns to page 1. With MyPosiljalac 2, MyPic is left unchanged.
                If MyPosiljalac <> 2 Then
                    If myCheckTipPartnera = False Then 'da li je isključen ceSVI
                        MyPic -= 2
                    Else
                        MyPic -= 1
                    End If
                End If
            Case 4
                MyPic -= 1
            Case 5
                ' Skips back over the absent GCMarka page.
                If myCheckMarka = 2 Then
                    MyPic -= 2
                Else
                    MyPic -= 1
                End If
            Case 6
                MyPic -= 1
            Case 7
                ' Skips back over the absent GCRang page.
                If myCheckRang = 2 Then
                    MyPic -= 2
                Else
                    MyPic -= 1
                End If
            Case 8
                ' Goes back to page 7 only if the article page was offered, using the same
                ' condition as the forward jump. Otherwise it returns to page 6, or to page 5 when
                ' the GCRang page is absent.
                If MyCheckProizvodjaci AndAlso MyCheckGrupe AndAlso (myCheckMarka = 0 Or myCheckMarka = 2) AndAlso _
                   (myCheckRang = 0 Or myCheckRang = 2) Then
                    MyPic -= 1
                Else
                    If myCheckRang = 2 Then
                        MyPic -= 3
                    Else
                        MyPic -= 2
                    End If
                End If
            Case 9
                MyPic -= 1
        End Select
        ' The lowest page is 3 for MyPosiljalac 2 and 1 otherwise. This also undoes the decrement
        ' to 0 in Case 1.
        If MyPosiljalac = 2 Then
            If MyPic < 3 Then MyPic = 3
        Else
            If MyPic < 1 Then MyPic = 1
        End If
        Postavi()

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maps a grid's Name to its "all" flag and returns True when that flag is False, meaning a
    ''' selection narrows the page. Any other name, including GCMarka, GCRang and GCSkladiste,
    ''' returns False.
    ''' </summary>
    Private Function DaLiFilter(ByVal ctl As DevExpress.XtraGrid.GridControl) As Boolean
        Dim RetVal As Boolean = False
        Select Case ctl.Name
            Case "GCTipPartnera"
                If myCheckTipPartnera = True Then
                    RetVal = False
                Else
                    RetVal = True
                End If
            Case "GCPartneri"
                If MyCheckPartneri = True Then
                    RetVal = False
                Else
                    RetVal = True
                End If
            Case "GCProizvodjaci"
                If MyCheckProizvodjaci = True Then
                    RetVal = False
                Else
                    RetVal = True
                End If
            Case "GCGrupe"
                If MyCheckGrupe = True Then
                    RetVal = False
                Else
                    RetVal = True
                End If
            Case "GCArtikal"
                If myCheckArtikli = True Then
                    RetVal = False
                Else
                    RetVal = True
                End If
        End Select
        Return RetVal
    End Function
    Private Sub Postavi()
        ' First resets the shared controls and hides every grid, so exactly one page is visible
        ' after the Select Case below.
        Me.btnPrev.Enabled = True
        btnNext.Text = LR(357, 0)
        Me.GPWelcome.Visible = False
        Me.GCTipPartnera.Visible = False
        Me.GCPartneri.Visible = False
        Me.GCProizvodjaci.Visible = False
        Me.GCGrupe.Visible = False
        Me.GCArtikal.Visible = False
        Me.GCMarka.Visible = False
        Me.GCRang.Visible = False
        Me.GCSkladiste.Visible = False
        Dim MaxPic As Integer = 9
        Dim ShowPic As Integer = MyPic
        ' MaxPic is the page count the user sees, and ShowPic is the current page renumbered
        ' without skipped pages. Example: with both GCMarka and GCRang absent, MaxPic is 7, and on
        ' page 8 ShowPic is 8 - 1 - 1 = 6, so the label reads "6/7". Pages 1 to 4 never shift, so
        ' MyPic is used directly there.
        If myCheckMarka = 2 Then
            MaxPic = MaxPic - 1
            If MyPic > 4 Then ShowPic = ShowPic - 1
        End If
        If myCheckRang = 2 Then
            MaxPic = MaxPic - 1
            If MyPic > 6 Then ShowPic = ShowPic - 1
        End If
        Select Case MyPic
            Case 1
                Me.btnPrev.Enabled = False
                Me.lblTip.Text = CType(MyPic, String) & "/" & CType(MaxPic, String) & " - " & LR(1631, -1)
                Me.GCTipPartnera.Location = New Point(12, 114)
                Me.GCTipPartnera.Visible = True
                Me.ceSVI.Visible = True
                ' Setting ceSVI.Checked can raise ceSVI_CheckedChanged. That handler stores the
                ' same value under the current page and calls Postavi again. The second pass finds
                ' the value unchanged, so it stops.
                ceSVI.Checked = myCheckTipPartnera
            Case 2
                Me.lblTip.Text = CType(MyPic, String) & "/" & CType(MaxPic, String) & " - " & LR(1632, -1)
                Me.GCPartneri.Location = New Point(12, 114)
                Me.GCPartneri.Visible = True
                Me.ceSVI.Visible = True
                Me.ceSVI.Checked = MyCheckPartneri
            Case 3
                lblTip.Text = CType(MyPic, String) & "/" & CType(MaxPic, String) & " - " & LR(1633, -1)
                Me.GCProizvodjaci.Location = New Point(12, 114)
                Me.GCProizvodjaci.Visible = True
                Me.ceSVI.Visible = True
                ceSVI.Checked = MyCheckProizvodjaci
                ' Page 3 is the first page for MyPosiljalac 2, so Prev is disabled there.
                If MyPosiljalac = 2 Then
                    Me.btnPrev.Enabled = False
                End If

            Case 4
                lblTip.Text = CType(MyPic, String) & "/" & CType(MaxPic, String) & " - " & LR(739, -1)
                Me.GCMarka.Location = New Point(12, 114)
                Me.GCMarka.Visible = True
                Me.ceSVI.Visible = True
                ' Turns the three-state flag into the checkbox. Only 0 ticks it, so state 1 shows
                ' the grid for selection.
                If myCheckMarka = 0 Then
                    ceSVI.Checked = True
                Else
                    ceSVI.Checked = False
                End If
            Case 5
                Me.lblTip.Text = CType(ShowPic, String) & "/" & CType(MaxPic, String) & " - " & LR(2198, -1)
                Me.GCGrupe.Location = New Point(12, 114)
                Me.GCGrupe.Visible = True
                Me.ceSVI.Visible = True
                Me.ceSVI.Checked = MyCheckGrupe

            Case 6
                Me.lblTip.Text = CType(ShowPic, String) & "/" & CType(MaxPic, String) & " - " & LR(1443, -1)
                Me.GCRang.Location = New Point(12, 114)
                Me.GCRang.Visible = True
                Me.ceSVI.Visible = True
                If myCheckRang = 0 Then
                    ceSVI.Checked = True
                Else
                    ceSVI.Checked = False
                End If
            Case 7
                Me.lblTip.Text = CType(ShowPic, String) & "/" & CType(MaxPic, String) & " - " & LR(2304, -1)
                Me.GCArtikal.Location = New Point(12, 114)
                Me.GCArtikal.Visible = True
                Me.ceSVI.Visible = True
                Me.ceSVI.Checked = myCheckArtikli
            Case 8
                Me.lblTip.Text = CType(ShowPic, String) & "/" & CType(MaxPic, String) & " - " & LR(479, -1)
                Me.GCSkladiste.Location = New Point(12, 114)
                Me.GCSkladiste.Visible = True
                Me.ceSVI.Visible = True
                ceSVI.Checked = myCheckSklad
            Case 9
                Me.lblTip.Text = CType(ShowPic, String) & "/" & CType(MaxPic, String) & " - " & LR(1630, -1)
                Me.GPWelcome.Location = New Point(12, 114)
                Me.GPWelcome.Visible = True
                ' The last page shows the data fields instead of a grid. The Next caption changes,
                ' and ceSVI is hidden because there is nothing to select.
                btnNext.Text = LR(162, 0)
                Me.ceSVI.Visible = False
        End Select
        ' Enabled states are set for every grid, visible or not. A grid can therefore be selected
        ' only while its page's flag asks for specific rows.
        If myCheckTipPartnera = True Then
            Me.GCTipPartnera.Enabled = False
        Else
            Me.GCTipPartnera.Enabled = True
        End If
        If MyCheckPartneri = True Then
            Me.GCPartneri.Enabled = False
        Else
            Me.GCPartneri.Enabled = True
        End If
        If MyCheckProizvodjaci = True Then
            Me.GCProizvodjaci.Enabled = False
        Else
            Me.GCProizvodjaci.Enabled = True
        End If
        If MyCheckGrupe = True Then
            Me.GCGrupe.Enabled = False
        Else
            Me.GCGrupe.Enabled = True
        End If
        If myCheckArtikli = True Then
            Me.GCArtikal.Enabled = False
        Else
            Me.GCArtikal.Enabled = True
        End If
        If myCheckMarka = 0 Then
            Me.GCMarka.Enabled = False
        Else
            Me.GCMarka.Enabled = True
        End If
        If myCheckRang = 0 Then
            Me.GCRang.Enabled = False
        Else
            Me.GCRang.Enabled = True
        End If

        If myCheckSklad = True Then
            GCSkladiste.Enabled = False
        Else
            GCSkladiste.Enabled = True
        End If
    End Sub
    Private Sub KlikKolone_ili_RowIndikatora(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal hi As GridHitInfo)
        Dim myRowa As Int32 = hi.RowHandle
        Dim myKolona As String
        Dim myRowIndikator As Int32 = Int32.MinValue
        Dim MyFlag As Boolean
        If hi.Column Is Nothing Then
            myKolona = "Nothing"
        Else
            myKolona = hi.Column.ToString
        End If
        Dim myview As DevExpress.XtraGrid.Views.Base.ColumnView = CType(grid.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        ' Acts only on a hit whose row handle equals Int32.MinValue and which has a column. For a
        ' column whose text is "MyFlag", it flips the Boolean cell of every row in the focused
        ' view. A cell that CBool cannot convert ends the loop, and the message box shows the
        ' error.
        If myRowa = myRowIndikator AndAlso myKolona <> "Nothing" Then
            Try
                If myKolona = "MyFlag" Then
                    For i As Int32 = 0 To myview.RowCount - 1
                        MyFlag = CBool(myview.GetRowCellValue(i, hi.Column))
                        MyFlag = Not MyFlag
                        myview.SetRowCellValue(i, hi.Column, MyFlag)
                    Next
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Shared by five grids. It converts the click point into hit info on the grid's focused view
    ''' and passes it on.
    ''' </summary>
    Private Sub GCPartneri_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GCArtikal.MouseClick, GCGrupe.MouseClick, GCProizvodjaci.MouseClick, GCTipPartnera.MouseClick, GCPartneri.MouseClick
        Dim Grid As DevExpress.XtraGrid.GridControl = CType(sender, DevExpress.XtraGrid.GridControl)
        Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = CType(Grid.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim hi As GridHitInfo = CType(view.CalcHitInfo(New Point(e.X, e.Y)), GridHitInfo)
        KlikKolone_ili_RowIndikatora(Grid, hi)
    End Sub

    Private Sub ceSVI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceSVI.CheckedChanged
        ' Files the checkbox value under the page being shown. For GCMarka and GCRang it writes 0
        ' or 1, so the absent state 2 is never overwritten from here. Postavi runs afterwards so
        ' the grid is enabled or disabled at once.
        Select Case MyPic
            Case 1
                myCheckTipPartnera = Me.ceSVI.Checked
            Case 2
                MyCheckPartneri = Me.ceSVI.Checked
            Case 3
                MyCheckProizvodjaci = Me.ceSVI.Checked
            Case 4
                If ceSVI.Checked = True Then
                    myCheckMarka = 0
                Else
                    myCheckMarka = 1
                End If
            Case 5
                MyCheckGrupe = Me.ceSVI.Checked
            Case 6
                If Me.ceSVI.Checked = True Then
                    myCheckRang = 0
                Else
                    myCheckRang = 1
                End If
            Case 7
                myCheckArtikli = Me.ceSVI.Checked
            Case 8
                myCheckSklad = Me.ceSVI.Checked
        End Select
        Postavi()
    End Sub
    Private Sub Snimi()
        Dim MyTime As DateTime = Now
        If ceVP.Text = "" Then ceVP.EditValue = FMDec(0, 2)
        If ceMP.Text = "" Then ceMP.EditValue = FMDec(0, 2)
        If cePRO.Text = "" Then cePRO.EditValue = FMDec(0, 2)
        If deVrijediOD.Text = "" Then deVrijediOD.EditValue = "01-01-2010"
        If deVrijediDO.Text = "" Then deVrijediDO.EditValue = "01-01-2099"
        If spinPrioritet.Text = "" Then spinPrioritet.EditValue = 1

        ' cboTip holds the strings "0" to "2", which are converted here to the number stored in
        ' POL_TIP.
        Dim MyTipPolitike As Int32 = CType(cboTip.EditValue, Int32)
        Dim Sgreska As String = ""
        Dim CtlError As System.Windows.Forms.Control = Nothing
        ' The note is the only required field. A missing note builds the warning text and moves
        ' focus to txtNapomena, and nothing is saved.
        If txtNapomena.Text = "" Then
            Sgreska = LR(176, -1) & ControlChars.CrLf
            Sgreska &= " - " & lblNapomena.Text & ControlChars.CrLf
            CtlError = txtNapomena
        End If
        If Sgreska <> "" Then
            WarningMessage(Sgreska & ControlChars.CrLf & LR(352, -1))
            CtlError.Focus()
        Else
            SetHourGlass(True)
            Dim djPom, tipPartnPom, partnerPom, proizvodjacPom, markaPom, grupaPom, rangPom, itemPom, skiladistePom As String
            djPom = String.Empty
            tipPartnPom = String.Empty
            partnerPom = String.Empty
            proizvodjacPom = String.Empty
            markaPom = String.Empty
            grupaPom = String.Empty
            rangPom = String.Empty
            itemPom = String.Empty
            skiladistePom = String.Empty

            Dim row As DataRow
            ' Clone copies only the structure of cachePolitike. The primary key is removed because
            ' every new row carries POL_ID 0, which would otherwise collide.
            Dim DT As DataTable = classPolitike.cachePolitike.Clone
            DT.PrimaryKey = Nothing

            Dim Kupac As Int32 = 0
            Dim Partner As Int32 = 0
            Dim Proizvodjac As Int32 = 0
            Dim Grupa As Int32 = 0
            Dim Artikal As Int32 = 0
            Dim Marka As Int32 = 0
            Dim Rang As Int32 = 0
            Dim Skladiste As Int32 = 0
            Dim K As Int32 = 0, Par As Int32 = 0 _
                , Pro As Int32 = 0, Gr As Int32 = 0, A As Int32 = 0, Ma As Int32 = 0, Rn As Int32 = 0, S As Int32 = 0

            ' Each bound is the last loop index. "All" gives 0, so its loop runs once with "%",
            ' and specific rows give the selected count minus 1.
            If myCheckTipPartnera Then
                Kupac = 0
            Else
                Kupac = Me.GVTipPartnera.SelectedRowsCount - 1
            End If
            If MyCheckPartneri Then
                Partner = 0
            Else
                Partner = Me.GVPartneri.SelectedRowsCount - 1
            End If
            If MyCheckProizvodjaci Then
                Proizvodjac = 0
            Else
                Proizvodjac = Me.GWProizvodjaci.SelectedRowsCount - 1
            End If
            If MyCheckGrupe Then
                Grupa = 0
            Else
                Grupa = Me.GVGrupe.SelectedRowsCount - 1
            End If
            If myCheckArtikli Then
                Artikal = 0
            Else
                Artikal = Me.selektArt.SelectedCount - 1
            End If

            If myCheckSklad Then
                Skladiste = 0
            Else
                Skladiste = Me.GVSkladiste.SelectedRowsCount - 1
            End If

            ' For GCMarka and GCRang, only state 1 uses the grid. States 0 and 2 both run once
            ' with "%".
            If myCheckMarka = 1 Then
                Marka = Me.GVMarka.SelectedRowsCount - 1
            Else
                Marka = 0
            End If
            If myCheckRang = 1 Then
                Rang = Me.GVRang.SelectedRowsCount - 1
            Else
                Rang = 0
            End If

            ' Joins the short date text from deVrijediOD with the hour, minute and second of
            ' teVrijediOd, then parses the result back into a Date. A time of 14:05:09 contributes
            ' "14:5:9", because the parts are not zero-padded.
            Dim DatumOD As Date = CType(CStr(FMDT(CType(deVrijediOD.EditValue, Date), DateFormat.ShortDate)) & " " & Hour(teVrijediOd.EditValue).ToString & ":" & Minute(teVrijediOd.EditValue).ToString & ":" & Second(teVrijediOd.EditValue).ToString, Date)
            Dim DatumDO As Date = CType(CStr(FMDT(CType(deVrijediDO.EditValue, Date), DateFormat.ShortDate)) & " " & Hour(teVrijediDo.EditValue).ToString & ":" & Minute(teVrijediDo.EditValue).ToString & ":" & Second(teVrijediDo.EditValue).ToString, Date)
            ' The title shows "..." while the rows are built and saved, and is restored to MyTitle
            ' afterwards.
            Text = "..."
            ' The nested loops build the cross product of all selections, in order: partner type,
            ' partner, producer, GCMarka, group, GCRang, warehouse, article. Example: 2 selected
            ' partner types and 3 selected producers, with all else taken, give 2 × 3 = 6 rows.
            For K = 0 To Kupac
                If myCheckTipPartnera Then
                    djPom = "%"
                Else
                    ' GetSelectedRows(K) gives the row handle of the K-th selected row, and
                    ' GetDataRow gives the bound DataRow whose key column is stored as a string.
                    djPom = CType(Me.GVTipPartnera.GetDataRow(Me.GVTipPartnera.GetSelectedRows(K))("P_TIPPARTNERA"), String)
                End If
                For Par = 0 To Partner

                    If MyCheckPartneri Then
                        partnerPom = "%"
                    Else
                        partnerPom = CType(Me.GVPartneri.GetDataRow(Me.GVPartneri.GetSelectedRows(Par))("P_SIFRA"), String)
                    End If
                    For Pro = 0 To Proizvodjac
                        If MyCheckProizvodjaci Then
                            proizvodjacPom = "%"
                        Else
                            proizvodjacPom = CType(Me.GWProizvodjaci.GetDataRow(Me.GWProizvodjaci.GetSelectedRows(Pro))("P_SIFRA"), String)
                        End If
                        For Ma = 0 To Marka
                            If myCheckMarka = 0 Or myCheckMarka = 2 Then
                                markaPom = "%"
                            Else
                                markaPom = CType(Me.GVMarka.GetDataRow(Me.GVMarka.GetSelectedRows(Ma))("ART_MARKA"), String)
                            End If

                            For Gr = 0 To Grupa
                                If MyCheckGrupe Then
                                    grupaPom = "%"
                                Else
                                    grupaPom = CType(Me.GVGrupe.GetDataRow(Me.GVGrupe.GetSelectedRows(Gr))("AGP_ID"), String)
                                End If
                                For Rn = 0 To Rang
                                    If myCheckRang = 0 Or myCheckRang = 2 Then
                                        rangPom = "%"
                                    Else
                                        rangPom = CType(Me.GVRang.GetDataRow(Me.GVRang.GetSelectedRows(Rn))("ART_RANG"), String)
                                    End If

                                    For S = 0 To Skladiste
                                        If myCheckSklad = True Then
                                            skiladistePom = "%"
                                        Else
                                            skiladistePom = CType(Me.GVSkladiste.GetDataRow(Me.GVSkladiste.GetSelectedRows(S))("SKL_ID"), String)
                                        End If

                                        For A = 0 To Artikal

                                            If myCheckArtikli Then
                                                itemPom = "%"
                                            Else
                                                ' Article rows come from the check-mark selection,
                                                ' which returns a DataRowView rather than a row
                                                ' handle.
                                                itemPom = CType(CType(Me.selektArt.GetSelectedRow(A), DataRowView).Row("ART_SIFRA"), String)
                                            End If

                                            row = DT.NewRow
                                            row("POL_ID") = 0
                                            row("POL_KUPACDOBAVLJAC") = MyPosiljalac
                                            row("POL_NAZIV") = txtNapomena.Text
                                            row("POL_TIPPARTNERA") = djPom
                                            row("POL_PARTNER") = partnerPom
                                            row("POL_PROIZVODJAC") = proizvodjacPom
                                            row("POL_GRUPA") = grupaPom
                                            row("POL_SIFRA") = itemPom
                                            row("POL_VP") = ceVP.EditValue
                                            row("POL_MP") = ceMP.EditValue
                                            row("POL_PRO") = cePRO.EditValue
                                            row("POL_PRIORITET") = Me.spinPrioritet.EditValue
                                            row("POL_VRIJEDIOD") = DatumOD
                                            row("POL_VRIJEDIDO") = DatumDO
                                            row("POL_TIP") = MyTipPolitike
                                            row("POL_AKTIVNO") = True
                                            ' Now is read for each row, so rows from one save can
                                            ' carry slightly different timestamps.
                                            row("POL_DATUM_VRIJEME") = Now
                                            row("POL_SKLADISTE") = skiladistePom
                                            row("POL_MARKA") = markaPom
                                            row("POL_RANG") = rangPom
                                            ' This wizard never narrows by category, so every row
                                            ' gets "%".
                                            row("POL_KATEGORIJA") = "%"
                                            ' chkSuperPolje is stored as 1 or 0 rather than as a
                                            ' Boolean.
                                            If chkSuperPolje.Checked Then
                                                row("POL_SUPERPOLJE") = 1
                                            Else
                                                row("POL_SUPERPOLJE") = 0
                                            End If
                                            DT.Rows.Add(row)
                                        Next 'Artikal
                                    Next 'Skladiste
                                Next 'Rang
                            Next 'Grupa
                        Next 'marka
                    Next 'Proizvodjac
                Next 'Partner 
            Next 'Tip partnera
            Dim klsP As New classPolitike
            ' The whole table is passed in one call, after every combination has been built.
            klsP.Snimi(DT)

            Text = MyTitle

            Sviraj("IZLAZ")
            ' The callback runs after the save and before the form closes.
            If Not _SnimiCallback Is Nothing Then _SnimiCallback.Invoke()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Write-only, so callers can register a refresh routine but cannot read it back. If it is
    ''' never set, saving simply closes the form.
    ''' </summary>
    Public WriteOnly Property SnimiCallback() As RefreshDelegat
        Set(ByVal value As RefreshDelegat)
            _SnimiCallback = value
        End Set
    End Property
End Class
