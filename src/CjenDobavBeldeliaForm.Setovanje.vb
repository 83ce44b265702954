' Loads the focused row of one of two price grids into an editing panel and recomputes prices when
' the user changes a value in it. gvCijene rows (our price list) feed the *Cjen editors and
' gvCjeneDobavljaca rows (supplier price list) feed the plain editors. Each CalcEdit records its
' value on GotFocus, and Validating compares against it so PreracunStavke or
' PreracunStavkeNasCjenovnik runs only after a real change. The file also sets up the gvCijene
' tooltips, saves the price warehouse setting, and moves gvCijene focus changes into a background
' load of the detail grids.
Imports LineWin.modConstants
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm


#Region "CEKONTROLE_ENTEREVENT_VALIDATE"



    ''' <summary>
    ''' Shared by all eight price editors: oldVrijednostKontroleStavke is overwritten only when the
    ''' editor holds a number, so a non-numeric value keeps the previous editor's baseline.
    ''' </summary>
    Private Sub ceKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceNC.GotFocus, ceVPC.GotFocus, ceMPC.GotFocus, ceMarza.GotFocus, ceVPCCjen.GotFocus, ceMPCCjen.GotFocus, ceMarzaPosCjen.GotFocus, ceNCCjen.GotFocus

        Dim ceKontrole As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If IsNumeric(ceKontrole.EditValue) Then oldVrijednostKontroleStavke = ceKontrole.EditValue
        ' The late-bound call selects the editor text, so typing replaces the value instead of
        ' appending to it.
        sender.selectAll()

    End Sub

    ''' <summary>
    ''' The VPC, MPC and margin editors of the supplier panel only trigger PreracunStavke when the
    ''' value differs from the one captured on GotFocus; leaving a field unchanged does not
    ''' recompute anything.
    ''' </summary>
    Private Sub ceKontrole_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ceVPC.Validating, ceMPC.Validating, ceMarza.Validating

        Dim ceKontrole As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If oldVrijednostKontroleStavke <> ceKontrole.EditValue Then
            PreracunStavke(sender)
        End If
    End Sub

    Private Sub ceNC_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceNC.Validating

        Dim ceKontrole As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If oldVrijednostKontroleStavke <> ceKontrole.EditValue Then
            'ovo dodano zbog uvijek validaciju NC može se prepisatik NC tamo di se unese NC 
            ceNCNeto.EditValue = modPomocneFunkcije.FMDec(ceKontrole.EditValue, gNC)
            cePopust.EditValue = modPomocneFunkcije.FMDec(0, gZ + 1)
            PreracunStavke(sender)
        End If

    End Sub
    ''' <summary>
    ''' Mirrors ceNC_Validating for the price-list panel: net NC is copied from NC, discount
    ''' cleared, then PreracunStavkeNasCjenovnik recomputes the remaining fields.
    ''' </summary>
    Private Sub ceNCCjen_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceNCCjen.Validating

        Dim ceKontrole As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If oldVrijednostKontroleStavke <> ceKontrole.EditValue Then
            'ovo dodano zbog uvijek validaciju NC može se prepisatik NC tamo di se unese NC 
            ceNCNetoCjen.EditValue = modPomocneFunkcije.FMDec(ceKontrole.EditValue, gNC)
            cePopustPosCjen.EditValue = modPomocneFunkcije.FMDec(0, gZ + 1)
            PreracunStavkeNasCjenovnik(sender)
        End If

    End Sub

    ''' <summary>
    ''' MPC, VPC and margin of the price-list panel recompute through PreracunStavkeNasCjenovnik,
    ''' and only after a changed value.
    ''' </summary>
    Private Sub ceKontroleCjen_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceMPCCjen.Validating, ceVPCCjen.Validating, ceMarzaPosCjen.Validating

        Dim ceKontrole As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)

        If oldVrijednostKontroleStavke <> ceKontrole.EditValue Then
            PreracunStavkeNasCjenovnik(sender)
        End If
    End Sub

#End Region

#Region "SETOVANJE_ARTIKLA_NA_CJENOVNIKU"
    ''' <summary>
    ''' Fills the price-list panel from the focused gvCijene row. Returns without changes when no
    ''' data row is focused or the auto-filter row has focus.
    ''' </summary>
    Private Sub SetovanjeArtiklaNaCjenovniku()
        If gvCijene.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or gvCijene.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

        chkReferentnaCijenaCjen.Enabled = True
        ' The caption is reset to the plain LR(3099) text here; the reference supplier's name is
        ' appended further down only if one is found.
        chkReferentnaCijenaCjen.Text = LR(3099, -1)
        lblGrupaArtikla.Text = ""

        lbnSifraCjen.Text = gvCijene.GetFocusedRowCellValue(colSKC_SIFRA)
        lbnKataloskiCjen.Text = gvCijene.GetFocusedRowCellValue(colART_KATBR)
        lblNazivArtiklaCjen.Text = gvCijene.GetFocusedRowCellValue(colART_NAZIV)
        lblTarifaCjen.Text = gvCijene.GetFocusedRowCellValue(colTAR_POSTO)
        lbnOriginalBrojCjen.Text = modPomocneFunkcije.NullToPrazno(gvCijene.GetFocusedRowCellValue(colART_ORGBROJ))

        ceNCCjen.EditValue = modPomocneFunkcije.FMDec(CDec(gvCijene.GetFocusedRowCellValue(colSKC_NC)), gNC)
        ' This grid has no discount column, so the discount always starts at 0 and net NC starts
        ' equal to NC.
        cePopustPosCjen.EditValue = modPomocneFunkcije.FMDec(0, gZ + 1)
        ceNCNetoCjen.EditValue = modPomocneFunkcije.FMDec(CDec(gvCijene.GetFocusedRowCellValue(colSKC_NC)), gNC)
        ceVPCCjen.EditValue = modPomocneFunkcije.FMDec(CDec(gvCijene.GetFocusedRowCellValue(colSKC_CIJENABEZ)), 2)
        ceMPCCjen.EditValue = modPomocneFunkcije.FMDec(CDec(gvCijene.GetFocusedRowCellValue(colSKC_CIJENASA)), 2)


        Dim Marza As Decimal = 0
        ' Margin is (VPC - NC) / NC * 100, e.g. NC 80 and VPC 100 give (100 - 80) / 80 * 100 = 25.
        ' A zero NC would divide by zero, so margin is set to 100 instead.
        If ceNCCjen.EditValue <> 0 Then Marza = (ceVPCCjen.EditValue - ceNCCjen.EditValue) / ceNCCjen.EditValue * 100 Else Marza = 100

        ceMarzaPosCjen.EditValue = modPomocneFunkcije.FMDec(Marza, gZ + 1)

        ' The ucitana* fields keep the values as loaded, taken after FMDec so they match what the
        ' editors show.
        ucitanaNC = CDec(ceNCCjen.EditValue)
        ucitaniPopust = CDec(cePopustPosCjen.EditValue)
        ucitanaNCNeto = CDec(ceNCNetoCjen.EditValue)
        ucitanaMarza = CDec(ceMarzaPosCjen.EditValue)
        ucitanaVPC = CDec(ceVPCCjen.EditValue)
        ucitanaMPC = CDec(ceMPCCjen.EditValue)

        lbnVPCCjen.Text = FormatNumber(gvCijene.GetFocusedRowCellValue(colSKC_CIJENABEZ), gZ, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        lbnMPCCjen.Text = FormatNumber(gvCijene.GetFocusedRowCellValue(colSKC_CIJENASA), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

        Dim Artikal As classArtikal = New classArtikal(gvCijene.GetFocusedRowCellValue(colSKC_SIFRA))

        lblGrupaArtikla.Text = Artikal.Grupa
        Artikal.Dispose()
        chkAktivan.Checked = gvCijene.GetFocusedRowCellValue(colSKC_AKTIVNO)
        ' Stanje packs three flags: 1 = agreed price, 2 = reference price, 4 = fixed selling
        ' price, e.g. 5 = agreed + fixed. ceNCCjen is editable only for the odd values, which
        ' carry the agreed-price flag. A value outside 0 to 7 leaves the checkboxes as they were
        ' and NC disabled.
        Dim Stanje As Short = gvCijene.GetFocusedRowCellValue(colSKC_STANJE)
        ' isLoading stays True while the checkboxes and radio group are set;
        ' gvCijene_FocusedRowChanged returns early during that time.
        isLoading = True
        ceNCCjen.Enabled = False
        Select Case Stanje

            Case 0
                chkDogovorenaCijenaCjen.Checked = False
                chkReferentnaCijenaCjen.Checked = False
                chkProdajnaCijenaFiksiranaCjen.Checked = False

            Case 1
                chkDogovorenaCijenaCjen.Checked = True
                chkReferentnaCijenaCjen.Checked = False
                chkProdajnaCijenaFiksiranaCjen.Checked = False
                ceNCCjen.Enabled = True
            Case 2
                chkDogovorenaCijenaCjen.Checked = False
                chkReferentnaCijenaCjen.Checked = True
                chkProdajnaCijenaFiksiranaCjen.Checked = False

            Case 3
                chkDogovorenaCijenaCjen.Checked = True
                chkReferentnaCijenaCjen.Checked = True
                chkProdajnaCijenaFiksiranaCjen.Checked = False
                ceNCCjen.Enabled = True
            Case 4
                chkDogovorenaCijenaCjen.Checked = False
                chkReferentnaCijenaCjen.Checked = False
                chkProdajnaCijenaFiksiranaCjen.Checked = True

            Case 5
                chkDogovorenaCijenaCjen.Checked = True
                chkReferentnaCijenaCjen.Checked = False
                chkProdajnaCijenaFiksiranaCjen.Checked = True
                ceNCCjen.Enabled = True
            Case 6
                chkDogovorenaCijenaCjen.Checked = False
                chkReferentnaCijenaCjen.Checked = True
                chkProdajnaCijenaFiksiranaCjen.Checked = True

            Case 7
                chkDogovorenaCijenaCjen.Checked = True
                chkReferentnaCijenaCjen.Checked = True
                chkProdajnaCijenaFiksiranaCjen.Checked = True
                ceNCCjen.Enabled = True
        End Select

        ' SKC_VS = 2 selects MPC-based entry: tab moves to MPC and the radio group shows index 1.
        ' Any other value selects VPC.
        If gvCijene.GetFocusedRowCellValue(colSKC_VS) = 2 Then
            ceVPCCjen.TabStop = False
            ceMPCCjen.TabStop = True
            rgNacinCijenaCjen.SelectedIndex = 1
        Else
            ceVPCCjen.TabStop = True
            ceMPCCjen.TabStop = False
            rgNacinCijenaCjen.SelectedIndex = 0
        End If
        isLoading = False

        ' Without supplier rows there is no reference supplier to point to, so the reference
        ' checkbox is disabled and cleared even if Stanje set it.
        If gvCjenDobav2.RowCount = 0 Then
            chkReferentnaCijenaCjen.Enabled = False
            chkReferentnaCijenaCjen.Checked = False

        End If

        ' The two labels double as storage for the reference supplier row; -1 means none found.
        lblReferentniID.Text = -1
        lblRowHandleCjenDobav2.Text = -1

        If chkReferentnaCijenaCjen.Checked Then
            Dim reg As Integer
            Dim Fiksnanc_ As Integer

            ' Scans gvCjenDobav2 from the top and stops at the first row whose CD_FIKSNANC2 is 2,
            ' 4, 6 or 7. That row's supplier name goes into the checkbox caption, and its CD_ID
            ' and row handle go into the labels.
            For reg = 0 To gvCjenDobav2.RowCount - 1

                Fiksnanc_ = gvCjenDobav2.GetRowCellValue(reg, colCD_FIKSNANC2)

                If Fiksnanc_ = 2 Or Fiksnanc_ = 4 Or Fiksnanc_ = 6 Or Fiksnanc_ = 7 Then

                    chkReferentnaCijenaCjen.Text = LR(3099, -1) & " " & gvCjenDobav2.GetRowCellValue(reg, colDobavljac2)
                    lblReferentniID.Text = gvCjenDobav2.GetRowCellValue(reg, colCD_ID2)
                    lblRowHandleCjenDobav2.Text = reg


                    Exit For
                End If
            Next
        End If

        gcSetovanjeArtiklaCjen.Visible = True
        ' Shows the panel and switches the article tab control to page index 2.
        xTCArtikal.SelectedTabPageIndex = 2

    End Sub


#End Region

#Region "SETOVANJE_ARTIKLA_NA_DOBAVLJACKOM_CJENOVNIKU"


    ''' <summary>
    ''' Fills the supplier-price panel from the focused gvCjeneDobavljaca row. Discount, net NC and
    ''' margin come straight from the row here rather than being derived.
    ''' </summary>
    Private Sub SetovanjeArtikla()

        If gvCjeneDobavljaca.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or gvCjeneDobavljaca.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
        lbnSifra.Text = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_SIFRA)
        lbnKataloski.Text = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_KATBR)
        lblNazivArtikla.Text = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_NAZIV)
        lblTarifa.Text = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_TARIFA)
        lbnOriginalBroj.Text = modPomocneFunkcije.NullToPrazno(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_ORGBROJ))

        ceNC.EditValue = modPomocneFunkcije.FMDec(CDec(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_NC)), gNC)
        cePopust.EditValue = modPomocneFunkcije.FMDec(CDec(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_POPUSTPOS)), gZ + 1)
        ceNCNeto.EditValue = modPomocneFunkcije.FMDec(CDec(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_NCNETO)), gNC)
        ceMarza.EditValue = modPomocneFunkcije.FMDec(CDec(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_MARZAPOS)), gZ + 1)
        ceVPC.EditValue = modPomocneFunkcije.FMDec(CDec(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_CIJENABEZ)), gZ)
        ceMPC.EditValue = modPomocneFunkcije.FMDec(CDec(gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_CIJENASA)), 2)

        ucitanaNC = CDec(ceNC.EditValue)
        ucitaniPopust = CDec(cePopust.EditValue)
        ucitanaNCNeto = CDec(ceNCNeto.EditValue)
        ucitanaMarza = CDec(ceMarza.EditValue)
        ucitanaVPC = CDec(ceVPC.EditValue)
        ucitanaMPC = CDec(ceMPC.EditValue)

        ' As in SetovanjeArtiklaNaCjenovniku, ceNC is disabled here before the states are
        ' applied and re-enabled only for states that include the agreed price.
        Dim fiksnanc_ As Short
        ' CD_FIKSNANC uses the same flag encoding as Stanje in SetovanjeArtiklaNaCjenovniku: 1
        ' agreed, 2 reference, 4 fixed selling price.
        fiksnanc_ = gvCjeneDobavljaca.GetFocusedRowCellValue(colCD_FIKSNANC)

        isLoading = True
        ceNC.Enabled = False
        Select Case fiksnanc_

            Case 0
                chkDogovorenaCijena.Checked = False
                chkReferentnaCijena.Checked = False
                chkProdajnaCijenaFiksirana.Checked = False

            Case 1
                chkDogovorenaCijena.Checked = True
                chkReferentnaCijena.Checked = False
                chkProdajnaCijenaFiksirana.Checked = False
                ceNC.Enabled = True
            Case 2
                chkDogovorenaCijena.Checked = False
                chkReferentnaCijena.Checked = True
                chkProdajnaCijenaFiksirana.Checked = False

            Case 3
                chkDogovorenaCijena.Checked = True
                chkReferentnaCijena.Checked = True
                chkProdajnaCijenaFiksirana.Checked = False
                ceNC.Enabled = True
            Case 4
                chkDogovorenaCijena.Checked = False
                chkReferentnaCijena.Checked = False
                chkProdajnaCijenaFiksirana.Checked = True

            Case 5
                chkDogovorenaCijena.Checked = True
                chkReferentnaCijena.Checked = False
                chkProdajnaCijenaFiksirana.Checked = True
                ceNC.Enabled = True
            Case 6
                chkDogovorenaCijena.Checked = False
                chkReferentnaCijena.Checked = True
                chkProdajnaCijenaFiksirana.Checked = True

            Case 7
                chkDogovorenaCijena.Checked = True
                chkReferentnaCijena.Checked = True
                chkProdajnaCijenaFiksirana.Checked = True
                ceNC.Enabled = True
        End Select
        isLoading = False

        ' The tab order follows the current rgNacinCijena selection, not a value from the row.
        If rgNacinCijena.SelectedIndex = 0 Then
            ceVPC.TabStop = True
            ceMPC.TabStop = False

        Else
            ceVPC.TabStop = False
            ceMPC.TabStop = True
        End If

        ' Centres the panel over GControl, e.g. Top 0, Height 600 and a panel 200 high give 0 +
        ' 300 - 100 = 200. The variable named bottom holds the horizontal (left) coordinate.
        Dim top As Integer = GControl.Top + GControl.Height \ 2 - gcSetovanjeArtikla.Height \ 2
        Dim bottom As Integer = GControl.Left + GControl.Width \ 2 - gcSetovanjeArtikla.Width \ 2
        gcSetovanjeArtikla.Location = New Point(bottom, top)
        gcSetovanjeArtikla.Visible = True


    End Sub


#End Region


#Region "ToolTipController1"
    ''' <summary>
    ''' Builds a cell tooltip from the cell's display text plus one "caption: value" line for each
    ''' hidden column (VisibleIndex &lt; 0). This lets hidden data be read without showing the
    ''' columns.
    ''' </summary>
    Private Function GetCellHintText(ByVal view As GridView, ByVal rowHandle As Integer, ByVal column As GridColumn) As String

        Dim str = CStr(view.GetRowCellDisplayText(rowHandle, column))

        For Each col As GridColumn In view.Columns
            If col.VisibleIndex < 0 Then
                str &= String.Format(vbNewLine & " {0}: {1}", col.GetTextCaption(), view.GetRowCellDisplayText(rowHandle, col))
            End If
        Next col

        Return str
    End Function

    ''' <summary>
    ''' Looks up the column's hint in ColumnHints by the column's position in gvCijene.Columns. An
    ''' empty hint falls back to the column caption.
    ''' </summary>
    Private Function GetColumnHintText(ByVal column As GridColumn) As String
        Dim str = ColumnHints(gvCijene.Columns.IndexOf(column))

        If str = "" Then str = column.GetTextCaption()
        Return str
    End Function

    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo

        ' Only GCCijene gets custom tooltips; for other controls e.Info is left untouched.
        If e.SelectedControl IsNot GCCijene Then Return
        ' info starts as Nothing, and the Finally block always assigns it. An early Return or a
        ' hit on nothing recognised therefore sets e.Info to Nothing and shows no tooltip.
        Dim info As ToolTipControlInfo = Nothing
        Try
            Dim view As GridView = TryCast(GCCijene.GetViewAt(e.ControlMousePosition), GridView)
            If view Is Nothing Then Return

            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)
            If hi.InRowCell Then
                ' A CellToolTipInfo keyed by row and column gives each cell its own tooltip
                ' object, so the text refreshes when the mouse moves to another cell.
                info = New ToolTipControlInfo(New DevExpress.XtraGrid.Views.Base.CellToolTipInfo(hi.RowHandle, hi.Column, "cell"), GetCellHintText(view, hi.RowHandle, hi.Column))
            ElseIf hi.Column IsNot Nothing Then
                info = New ToolTipControlInfo(hi.Column, GetColumnHintText(hi.Column))
            ElseIf hi.HitTest = GridHitTest.GroupPanel Then
                info = New ToolTipControlInfo(hi.HitTest, "Group panel")
            ElseIf hi.HitTest = GridHitTest.RowIndicator Then
                ' The key joins the hit type and row handle so every row indicator counts as a
                ' distinct tooltip object.
                info = New ToolTipControlInfo(hi.HitTest.ToString() & hi.RowHandle.ToString(), "Row Handle: " & hi.RowHandle.ToString())
            End If
        Finally
            e.Info = info
        End Try
    End Sub

#End Region

#Region "Odredivanje skladista cijena"


    Private Sub btnOtkazSkladista_Click(sender As Object, e As EventArgs) Handles btnOtkazSkladista.Click
        gcOdredivanjeSkladistaCijena.Visible = False
    End Sub


    ''' <summary>
    ''' Saves the chosen price warehouse. It updates the existing FirmaSettings entry for CD_ &amp;
    ''' LOKALNICJENOVNIK or adds a new one with uBazi = 0. With nothing selected it only warns and
    ''' leaves the panel open.
    ''' </summary>
    Private Sub btnSnimiSkladiste_Click(sender As Object, e As EventArgs) Handles btnSnimiSkladiste.Click
        If LookUpSkladista.EditValue IsNot Nothing Then
            SkladisteCijena = CInt(LookUpSkladista.EditValue)
            If FirmaSettings.Contains(FirmaSettingsEnum.CD_.ToString & LOKALNICJENOVNIK) Then
                FirmaSettings(FirmaSettingsEnum.CD_.ToString & LOKALNICJENOVNIK).Value1 = CStr(SkladisteCijena)
            Else
                Dim fsValue As New classFirmaSettings
                fsValue.Naziv = FirmaSettingsEnum.CD_.ToString & LOKALNICJENOVNIK
                fsValue.Value1 = CStr(SkladisteCijena)
                fsValue.Value2 = ""
                fsValue.uBazi = 0
                FirmaSettings.Add(fsValue, FirmaSettingsEnum.CD_.ToString & LOKALNICJENOVNIK)
            End If
            'Snimi u FirmaSettings
            Dim WriteToDBAsync As New SnimiPromjeneDelegat(AddressOf SnimiSkladisteCijena)
            ' BeginInvoke runs SnimiSkladisteCijena on a thread-pool thread with iNacin 0. The
            ' panel is hidden and the grid repopulated without waiting for that write to finish.
            WriteToDBAsync.BeginInvoke(0, LOKALNICJENOVNIK, Nothing, Nothing)

            gcOdredivanjeSkladistaCijena.Visible = False
            PopulateGridCjenovnika()
        Else
            WarningMessage("Molimo odaberite skladište!")
        End If
    End Sub

    ''' <summary>
    ''' Prefixes the key with CD_ so it matches the name used in FirmaSettings above.
    ''' </summary>
    Private Sub SnimiSkladisteCijena(iNacin As Short, Kljuc As String)
        SnimiPromjeneFirmaSettings(iNacin, FirmaSettingsEnum.CD_.ToString & Kljuc)
    End Sub

#End Region

#Region "Import"
    ''' <summary>
    ''' Centres the import panel over GControl with the same arithmetic as SetovanjeArtikla and
    ''' shows it.
    ''' </summary>
    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        Dim top As Integer = GControl.Top + GControl.Height \ 2 - gcImport.Height \ 2
        Dim bottom As Integer = GControl.Left + GControl.Width \ 2 - gcImport.Width \ 2
        gcImport.Location = New Point(bottom, top)
        gcImport.Visible = True
    End Sub


#End Region

#Region "Grid Events"

    ''' <summary>
    ''' Skipped while isLoading is set. A negative row handle means no data row is focused, so the
    ''' three detail grids are emptied instead of loaded.
    ''' </summary>
    Private Sub gvCijene_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles gvCijene.FocusedRowChanged
        If isLoading Then Return
        If gvCijene.FocusedRowHandle < 0 Then
            GCNabavka.DataSource = Nothing
            GCArtikalInfo.DataSource = Nothing
            GCCjenDobav2.DataSource = Nothing
        Else
            ' The progress indicator is shown only while puniCjenovnikDobavljacaDT is still
            ' Nothing. It is centred horizontally over GCCijene at a fixed Y of 150.
            If puniCjenovnikDobavljacaDT Is Nothing Then 'napravljeno da ne viče dok god to malo traje
                ProgresStanjaCjen.Location = New Point(GCCijene.Left + GCCijene.Width \ 2 - ProgresStanjaCjen.Width \ 2, 150)
                ProgresStanjaCjen.Visible = True 'da se vidi da se nešto događa
            End If
            ' Loading is keyed by the row's SKC_SIFRA and runs in the background, so the grid
            ' stays responsive while the details load.
            PopulateGridovaProdaje_Nabavke_Async(gvCijene.GetFocusedRowCellValue(colSKC_SIFRA))
        End If
    End Sub

#End Region

#Region "Asinhrono popunjavanje prometa i nabavke"


    ''' <summary>
    ''' BeginInvoke runs the loader on a thread-pool thread. It passes
    ''' PrikaziStvariZaArtikalCallBack as the completion callback and the delegate itself as the
    ''' async state.
    ''' </summary>
    Private Sub PopulateGridovaProdaje_Nabavke_Async(ZaSifru As String)
        Dim WriteToDBAsync As New ExecuteDelegat(AddressOf PopulateGridovaProdaje_Nabavke_DrugiThread)
        WriteToDBAsync.BeginInvoke(ZaSifru, New AsyncCallback(AddressOf PrikaziStvariZaArtikalCallBack), WriteToDBAsync)

    End Sub

    ''' <summary>
    ''' Runs on the worker thread and loads the sales and stock grid, the procurement grid and the
    ''' supplier prices for the article, one after another in that order.
    ''' </summary>
    Private Sub PopulateGridovaProdaje_Nabavke_DrugiThread(ZaSifru As String)
        PopulateGridProdaje_i_Stanja(ZaSifru)
        PopulateGridNabavke(ZaSifru)
        PopulateGridCjenaKodDobavljacaZaArtikal(ZaSifru)
    End Sub

    Private Sub PrikaziStvariZaArtikalCallBack(rezultat As IAsyncResult)

    End Sub


#End Region

End Class
