' Resolves the article code typed into txtSifra and deletes order headers and items. Validating
' looks the code up through classCjenovnik.GetArtikalNameEx, choosing the lookup string from the
' first character and bUnosPoKataloskom. When nothing is found, it opens a modal lookup dialog
' whose callback, ArtikalPuniCallBack, fills the code box and labels. When the code is found,
' Validating checks the GCSta grid for a duplicate code, and Validated then calls
' PostaviStvariZaArtikal, recalculates prices and reloads stock. BrisiZaglavlje and BrisiStavku
' delete the selected rows through classRMZag or classRMSta and then remove the same rows from
' dtZag or dtSta. The remaining handlers decide when PreracunStavki recalculates and set myPRIKAZ,
' which blocks both delete routines while it equals 1.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class RMNarudzbeKupacaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Empty text only clears the info labels. Text whose EditValue equals myOLDSifra does nothing.
    ''' Any other text is resolved and, if found, replaced in the box by the resolved Sifra. If
    ''' nothing is found, a dialog opens and the method returns before the duplicate check.
    ''' </summary>
    Private Sub txtSifra_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim tmpTE As TextEdit = CType(sender, TextEdit)

        If Not tmpTE.Text = "" Then
            If myOLDSifra = tmpTE.EditValue Then
                'ne radi nista
            Else
                ' A leading "." or "," skips the lookup and forces an empty NazivZaLablu, so the
                ' dialog path below always runs. The other fields of myArtikalStruktura keep their
                ' previous values, so the dialog receives the last resolved Sifra.
                If tmpTE.Text.StartsWith(".") Or tmpTE.Text.StartsWith(",") Then
                    myArtikalStruktura.NazivZaLablu = ""
                Else
                    ' In this mode a leading "/" is stripped, "-" and "*" pass unchanged, and
                    ' anything else gets "/" prepended. Example: "123" is looked up as "/123", and
                    ' "/123" as "123". Outside this mode the text is passed as typed.
                    If bUnosPoKataloskom Then
                        If tmpTE.Text.StartsWith("/") Then
                            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(tmpTE.Text.Substring(1), _Konto, True)
                        ElseIf tmpTE.Text.StartsWith("-") Or tmpTE.Text.StartsWith("*") Then
                            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(tmpTE.Text, _Konto, True)
                        Else
                            myArtikalStruktura = classCjenovnik.GetArtikalNameEx("/" & tmpTE.Text, _Konto, True)
                        End If
                    Else
                        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(tmpTE.Text, _Konto, True)
                    End If
                End If


                ' An empty NazivZaLablu means the lookup failed. Both dialog branches below end in
                ' Return, so the duplicate check and label fill run only after a direct lookup
                ' succeeds.
                If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                    ' Text ending in "-" opens RMArtikalInfoForm; all other unresolved text opens
                    ' CjenovnikForm further down.
                    If tmpTE.Text.EndsWith("-") Then
                        Dim za_zamjene As New RMArtikalInfoForm
                        If bUnosPoKataloskom Then
                            ' Same prefix mapping as the lookup above. Substring(0, 1) is safe
                            ' here because the empty-text case was handled at the top.
                            Select Case tmpTE.Text.Substring(0, 1)
                                Case "/"
                                    za_zamjene.prosljedjenaSifra = tmpTE.Text.Substring(1)
                                Case "-"
                                    za_zamjene.prosljedjenaSifra = tmpTE.Text
                                Case "*"
                                    za_zamjene.prosljedjenaSifra = tmpTE.Text
                                Case Else
                                    za_zamjene.prosljedjenaSifra = "/" & tmpTE.Text
                            End Select
                        Else
                            za_zamjene.prosljedjenaSifra = tmpTE.Text
                        End If

                        ' The first character picks the call type: "*" is BarKod, "-" is Naziv,
                        ' and "." or "," is Zamjenski. "/" and unprefixed text swap between Sifra
                        ' and KatBr depending on bUnosPoKataloskom. Example: in catalog mode,
                        ' "123" is sent as "/123" with KatBr.
                        Select Case tmpTE.Text.Substring(0, 1)
                            Case "/"
                                If bUnosPoKataloskom Then
                                    za_zamjene.VrstaPoziva = VrstaPozivaEnum.Sifra
                                Else
                                    za_zamjene.VrstaPoziva = VrstaPozivaEnum.KatBr
                                End If

                            Case "*"
                                za_zamjene.VrstaPoziva = VrstaPozivaEnum.BarKod
                            Case "-"
                                za_zamjene.VrstaPoziva = VrstaPozivaEnum.Naziv
                            Case "."
                                za_zamjene.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                            Case ","
                                za_zamjene.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                            Case Else
                                If bUnosPoKataloskom Then
                                    za_zamjene.VrstaPoziva = VrstaPozivaEnum.KatBr
                                Else
                                    za_zamjene.VrstaPoziva = VrstaPozivaEnum.Sifra
                                End If
                        End Select

                        ' The dialog calls ArtikalPuniCallBack, which writes txtSifra.Text and the
                        ' labels directly while the dialog is still open.
                        za_zamjene.SetArtikalPuniCallBack = New SetArtikalPuniDelegat(AddressOf ArtikalPuniCallBack)

                        ' Any result other than OK clears the code and labels and cancels
                        ' validation, so focus stays in txtSifra. On OK, the text set by the
                        ' callback stays and Validated then runs on it.
                        If za_zamjene.ShowDialog <> Windows.Forms.DialogResult.OK Then
                            Me.txtSifra.Text = String.Empty
                            If bUnosPoKataloskom Then
                                Me.lblSifra.Text = LR(340, -1)
                            Else
                                Me.lblSifra.Text = LR(181, -1)
                            End If
                            Me.lbnKataloski.Text = String.Empty
                            Me.lbnNaziv.Text = String.Empty
                            Me.lbnGrupa.Text = String.Empty
                            Me.lbnPakovanje.Text = String.Empty

                            e.Cancel = True
                        End If

                        ' Forms shown with ShowDialog are not disposed on close, so Dispose is
                        ' called explicitly.
                        za_zamjene.Close()
                        za_zamjene.Dispose()
                        Return
                    End If

                    ' The filter and type come from this form's warehouse fields. SifraAkoJeIma is
                    ' the Sifra currently in myArtikalStruktura, and JeNeaktivnaUCjenovniku is fed
                    ' from NadjenPoBarKodu.
                    Dim cjenovnikf As New CjenovnikForm With {.FilterSkladista = _Konto, .VrstaSkladista = CByte(_vrstaSkladista),
                        .SifraAkoJeIma = Me.myArtikalStruktura.Sifra, .JeNeaktivnaUCjenovniku = Me.myArtikalStruktura.NadjenPoBarKodu}

                    ' Same prefix and call-type mapping as for RMArtikalInfoForm above.
                    If bUnosPoKataloskom Then
                        Select Case tmpTE.Text.Substring(0, 1)
                            Case "/"
                                cjenovnikf.PosiljalacVrijednost = tmpTE.Text.Substring(1)
                            Case "-"
                                cjenovnikf.PosiljalacVrijednost = tmpTE.Text
                            Case "*"
                                cjenovnikf.PosiljalacVrijednost = tmpTE.Text
                            Case Else
                                cjenovnikf.PosiljalacVrijednost = "/" & tmpTE.Text
                        End Select
                    Else
                        cjenovnikf.PosiljalacVrijednost = tmpTE.Text
                    End If

                    Select Case tmpTE.Text.Substring(0, 1)
                        Case "/"
                            If bUnosPoKataloskom Then
                                cjenovnikf.VrstaPoziva = VrstaPozivaEnum.Sifra
                            Else
                                cjenovnikf.VrstaPoziva = VrstaPozivaEnum.KatBr
                            End If

                        Case "*"
                            cjenovnikf.VrstaPoziva = VrstaPozivaEnum.BarKod
                        Case "-"
                            cjenovnikf.VrstaPoziva = VrstaPozivaEnum.Naziv
                        Case "."
                            cjenovnikf.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                        Case ","
                            cjenovnikf.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                        Case Else
                            If bUnosPoKataloskom Then
                                cjenovnikf.VrstaPoziva = VrstaPozivaEnum.KatBr
                            Else
                                cjenovnikf.VrstaPoziva = VrstaPozivaEnum.Sifra
                            End If
                    End Select

                    cjenovnikf.SetArtikalPuniCallBack = New SetArtikalPuniDelegat(AddressOf ArtikalPuniCallBack)
                    ' Same handling as the other dialog: a cancel clears the fields and keeps
                    ' focus, while OK keeps the text written by the callback.
                    If cjenovnikf.ShowDialog <> Windows.Forms.DialogResult.OK Then
                        Me.txtSifra.Text = String.Empty
                        If bUnosPoKataloskom Then
                            Me.lblSifra.Text = LR(340, -1)
                        Else
                            Me.lblSifra.Text = LR(181, -1)
                        End If
                        Me.lbnKataloski.Text = String.Empty
                        Me.lbnNaziv.Text = String.Empty
                        Me.lbnGrupa.Text = String.Empty
                        Me.lbnPakovanje.Text = String.Empty

                        e.Cancel = True
                    End If

                    cjenovnikf.Close()
                    cjenovnikf.Dispose()

                    Return
                End If

                Dim isDuplirano As Boolean = False
                Dim RMSIdZaStavku As Integer = 0

                'treba provjeriti da ne ubacim duplu stavku
                Dim viewIzvor = CType(GCSta.FocusedView, ColumnView)
                ' BeginUpdate and EndUpdate bracket the search. Any exception inside is swallowed,
                ' leaving rowIndex at -1, which means no duplicate.
                viewIzvor.BeginUpdate()
                Dim rowIndex = -1
                Dim colIZVOR = viewIzvor.Columns("RMS_SIFRA")
                Try
                    ' LocateByValue returns Integer.MinValue when no row has this RMS_SIFRA; that
                    ' value is mapped back to -1.
                    rowIndex = viewIzvor.LocateByValue(rowIndex, colIZVOR, Me.myArtikalStruktura.Sifra)
                    If rowIndex = Integer.MinValue Then
                        rowIndex = -1
                    Else
                        RMSIdZaStavku = CInt(viewIzvor.GetRowCellValue(rowIndex, colRMS_ID))
                    End If
                Catch ex As Exception
                End Try
                viewIzvor.EndUpdate()

                ' For a new item, any match is a duplicate. When editing, the match counts only if
                ' it belongs to another row. Example: editing staid 15 and finding RMS_ID 15 is
                ' not a duplicate, but finding RMS_ID 22 is.
                If rowIndex <> -1 Then
                    If isNew Then
                        isDuplirano = True
                    Else
                        If staid <> RMSIdZaStavku Then
                            isDuplirano = True
                        End If
                    End If

                    If isDuplirano Then
                        ShowYesNo(LR(1502, -1), LR(1503, -1), LR(21, -1), False)
                        ' NO clears everything and cancels validation; YES keeps the duplicate
                        ' code and continues.
                        If gYesNo = ENUM_YES_NO.NO Then
                            tmpTE.EditValue = String.Empty
                            Me.lbnKataloski.Text = String.Empty
                            Me.lbnNaziv.Text = String.Empty
                            Me.lbnGrupa.Text = String.Empty
                            Me.lbnPakovanje.Text = String.Empty
                            e.Cancel = True
                            Return
                        End If
                    End If
                End If

                If bUnosPoKataloskom Then
                    Me.lblSifra.Text = LR(340, -1)
                Else
                    Me.lblSifra.Text = LR(181, -1)
                End If

                ' The box now holds the resolved Sifra instead of the typed text, for example
                ' "123" rather than "/123". Validated compares this resolved value with
                ' myOLDSifra.
                tmpTE.EditValue = Me.myArtikalStruktura.Sifra
                Me.lbnKataloski.Text = Me.myArtikalStruktura.KatBr
                ' The name label shows Naziv followed by JM in parentheses.
                Me.lbnNaziv.Text = Me.myArtikalStruktura.Naziv & " (" & Me.myArtikalStruktura.JM & ")"
                Me.lbnGrupa.Text = Me.myArtikalStruktura.GrupaNaziv
                Me.lbnPakovanje.Text = Me.myArtikalStruktura.Pakovanje
            End If
        Else
            ' Only the four info labels are cleared; lblSifra and myArtikalStruktura keep their
            ' values.
            Me.lbnKataloski.Text = String.Empty
            Me.lbnNaziv.Text = String.Empty
            Me.lbnGrupa.Text = String.Empty
            Me.lbnPakovanje.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' This runs only when Validating did not cancel, so EditValue is empty or a resolved code. A
    ''' new item always passes True to PostaviStvariZaArtikal; an edited item passes True only when
    ''' the code differs from myOLDSifra.
    ''' </summary>
    Private Sub txtSifra_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSifra.Validated
        Dim tmpTE As TextEdit = CType(sender, TextEdit)

        If tmpTE.EditValue <> String.Empty Then
            If isNew Then
                Me.PostaviStvariZaArtikal(CType(tmpTE.EditValue, String), True)
            Else
                Me.PostaviStvariZaArtikal(CType(tmpTE.EditValue, String), (myOLDSifra <> tmpTE.EditValue))
            End If

            ' Prices are recalculated from ceMPC for a MaloprodajnoSkladiste and from ceVPC
            ' otherwise, and stock per warehouse is reloaded only when the code changed.
            If myOLDSifra <> tmpTE.EditValue Then
                If Me._vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                    Me.PreracunStavki(Me.ceMPC)
                Else
                    Me.PreracunStavki(Me.ceVPC)
                End If
                PopulateStanjaArtiklaPoSkladistima(CType(tmpTE.EditValue, String))
            End If
        End If
    End Sub

    ''' <summary>
    ''' The dialogs call this back. The code box gets Sifra and the name label uses the passed Naziv
    ''' and JM. KatBr, group and packaging come from a fresh GetArtikalNameEx lookup of the raw
    ''' Sifra, which also replaces myArtikalStruktura. Vrsta, NazivZaLablu and LokacijaOpis are not
    ''' used.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, KatBr As String, ByVal Naziv As String, ByVal JM As String,
                                    ByVal Vrsta As Short, ByVal NazivZaLablu As String, LokacijaOpis As String)
        If bUnosPoKataloskom Then
            Me.lblSifra.Text = LR(340, -1)
        Else
            Me.lblSifra.Text = LR(181, -1)
        End If

        Me.txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        Me.lbnKataloski.Text = myArtikalStruktura.KatBr
        Me.lbnNaziv.Text = Naziv & " (" & JM & ")"
        Me.lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
        Me.lbnPakovanje.Text = myArtikalStruktura.Pakovanje
    End Sub
    ''' <summary>
    ''' Moves GCSta between SCC.Panel2 and pnlSta.Panel1; True puts it in pnlSta. A negative focused
    ''' handle is clamped to 0. The row is reselected and refocused after the move.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim ind As Integer = Me.GVSta.FocusedRowHandle
        If ind < 0 Then ind = 0

        If Ulaz Then
            Me.SCC.Panel2.Controls.Remove(Me.GCSta)
            Me.pnlSta.Panel1.Controls.Add(Me.GCSta)
            Me.GVSta.SelectRow(ind)
            Me.GVSta.FocusedRowHandle = ind
        Else
            Me.pnlSta.Panel1.Controls.Remove(Me.GCSta)
            Me.SCC.Panel2.Controls.Add(Me.GCSta)
            Me.GVSta.SelectRow(ind)
            Me.GVSta.FocusedRowHandle = ind
        End If
    End Sub
    ''' <summary>
    ''' Does nothing while myPRIKAZ is 1 or trenutnoPravo is below 2. The first loop only counts the
    ''' selected rows. No selection exits, one row gets a specific confirmation, and several rows
    ''' get a generic one.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        If myPRIKAZ = 1 Then Exit Sub
        If trenutnoPravo < 2 Then
            WarningMessage(LR(2181, -1))
            Exit Sub
        End If

        Dim control As String = ""
        Dim pomCTRL As Boolean = False

        Dim row As Integer = 0
        Dim poruka As String = ""
        Dim brojRedova As Integer = 0
        For Each x As Integer In GVZag.GetSelectedRows()
            row = x
            brojRedova += 1
        Next

        If brojRedova = 1 Then
            ' With one selected row, the confirmation shows the selected row's document number and
            ' date.
            poruka = GVZag.GetRowCellValue(row, colRMZ_DOK) & " - " & GVZag.GetRowCellValue(row, colRMZ_DATDOK)
            ShowYesNo(LR(2362, -1), poruka, LR(21, -1), False)
        ElseIf brojRedova > 1 Then
            poruka = LR(1469, -1)
            ShowYesNo(poruka, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        pomCTRL = False
        ' Builds a comma-separated RMZ_ID list, for example "12,15,19". pomCTRL becomes True if
        ' any selected row has a non-empty RMZ_DDC, and both go to classRMZag.Delete with the
        ' document type.
        For Each x As Integer In GVZag.GetSelectedRows()
            row = x
            If control = "" Then
                control = GVZag.GetRowCellValue(row, colRMZ_ID).ToString
            Else
                control = control & "," & GVZag.GetRowCellValue(row, colRMZ_ID).ToString
            End If

            If NullToPrazno(GVZag.GetRowCellValue(row, colRMZ_DDC)) <> String.Empty Then
                pomCTRL = True
            End If
        Next

        ' zagid and myFazRowIndex are taken from the focused row before any row is removed.
        Me.zagid = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID))
        Me.myFazRowIndex = GVZag.FocusedRowHandle

        classRMZag.Delete(control, pomCTRL, CType(Me._vrstaDokumenta, Short))
        ' Every DataRow is collected before the first removal, because removing rows from dtZag
        ' shifts the row handles that GetSelectedRows returned.
        Dim redoviZaBrisanje As New List(Of DataRow)
        For Each x As Integer In GVZag.GetSelectedRows()
            row = x
            redoviZaBrisanje.Add(GVZag.GetDataRow(row))
        Next
        For Each red As DataRow In redoviZaBrisanje
            dtZag.Rows.Remove(red)
        Next

        GCZag.RefreshDataSource()

        ' If the focused handle now equals the row count, it pointed past the end, so focus moves
        ' up one. Example: 5 rows with handle 4 deleted leaves 4 rows, so focus moves to 3. Handle
        ' 0 is left alone.
        If (Me.myFazRowIndex > 0) AndAlso (Me.myFazRowIndex = dtZag.Rows.Count) Then
            GVZag.FocusedRowHandle = Me.myFazRowIndex - 1
        End If

        ' OsvjeziToDo runs on a thread-pool thread through BeginInvoke, and this method does not
        ' wait for it.
        Dim d As ToDoDelegat = AddressOf OsvjeziToDo
        d.BeginInvoke(Nothing, Nothing)

        ButtonsEnabled()
    End Sub
    ''' <summary>
    ''' Has the same guards as BrisiZaglavlje, and additionally needs a focused row in both grids.
    ''' The single-row confirmation uses the focused row's code and name, even when the one selected
    ''' row is another row.
    ''' </summary>
    Private Sub BrisiStavku()
        If myPRIKAZ = 1 Then Exit Sub
        If trenutnoPravo < 2 Then
            WarningMessage(LR(2181, -1))
            Exit Sub
        End If

        If Me.GVZag.FocusedRowHandle < 0 OrElse Me.GVSta.FocusedRowHandle < 0 Then Exit Sub

        ' A header whose RMZ_POS_STATUS is above 1 needs an extra confirmation that shows
        ' POS_STATUS before anything else happens.
        If Me.GVZag.GetFocusedRowCellValue(colRMZ_POS_STATUS) > 1 Then
            ShowYesNo(LR(3137, -1) & " " & Me.GVZag.GetFocusedRowCellValue(colPOS_STATUS), LR(1811, -1), "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        End If

        Dim control As String = ""

        Dim row As Integer = 0
        Dim poruka As String = ""
        Dim brojRedova As Integer = 0
        For Each x As Integer In GVSta.GetSelectedRows()
            row = x
            brojRedova += 1
        Next

        If brojRedova = 1 Then
            poruka = GVSta.GetFocusedRowCellValue(colRMS_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)
            ShowYesNo(LR(2362, -1), poruka, LR(21, -1), False)
        ElseIf brojRedova > 1 Then
            poruka = LR(1469, -1)
            ShowYesNo(poruka, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        ' Builds a comma-separated RMS_ID list for classRMSta.Delete, for example "7,8".
        For Each x As Integer In GVSta.GetSelectedRows()
            row = x
            If control = "" Then
                control = GVSta.GetRowCellValue(row, colRMS_ID).ToString
            Else
                control = control & "," & GVSta.GetRowCellValue(row, colRMS_ID).ToString
            End If

        Next

        Me.staid = CInt(Me.GVSta.GetFocusedRowCellValue(colRMS_ID))
        Me.myFasRowIndex = Me.GVSta.FocusedRowHandle

        classRMSta.Delete(control, 0)
        ' As with the headers, rows are collected before removal so the selected handles stay
        ' valid.
        Dim redoviZaBrisanje As New List(Of DataRow)
        For Each x As Integer In GVSta.GetSelectedRows()
            row = x
            redoviZaBrisanje.Add(GVSta.GetDataRow(row))
        Next
        For Each red As DataRow In redoviZaBrisanje
            dtSta.Rows.Remove(red)
        Next

        GCSta.RefreshDataSource()

        ' Same last-row focus correction as for the headers, applied to dtSta.
        If (Me.myFasRowIndex > 0) AndAlso (Me.myFasRowIndex = dtSta.Rows.Count) Then
            GVSta.FocusedRowHandle = Me.myFasRowIndex - 1
        End If

        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' isLoading blocks reentry while the grids reload. "Dnevnik" restores the default colours and
    ''' sets myPRIKAZ to 0; any other year uses LemonChiffon and sets myPRIKAZ to 1, which blocks
    ''' both delete routines.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        If isLoading = True Then Exit Sub
        isLoading = True
        If cboGodina.EditValue = "Dnevnik" Then
            TLV.Appearance.Empty.BackColor = _DefBGColor
            TLV.Appearance.Row.BackColor = _DefBGColor
            myPRIKAZ = 0
        Else
            TLV.Appearance.Empty.BackColor = System.Drawing.Color.LemonChiffon
            TLV.Appearance.Row.BackColor = System.Drawing.Color.LemonChiffon
            myPRIKAZ = 1
        End If
        PopulateGridZaglavljaSinhrono()
        If GVZag.RowCount > 0 Then
            ' Items are loaded for the focused header. Without headers, the item grid is emptied
            ' and the buttons are reset.
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        Else
            GCSta.DataSource = Nothing
            ButtonsEnabled()
        End If
        isLoading = False
    End Sub

    Private Sub cePopustPos_GotFocus(sender As Object, e As EventArgs) Handles cePopustPos.GotFocus
        sender.SelectAll()
        oldValuePopustPos = CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue
    End Sub

    ''' <summary>
    ''' Unlike the other price editors, cePopustPos recalculates on every focus loss without
    ''' comparing against a stored value.
    ''' </summary>
    Private Sub ceOVI_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cePopustPos.LostFocus
        PreracunStavki(sender)
    End Sub

    Private Sub chkKolicina_CheckedChanged(sender As Object, e As EventArgs) Handles chkKolicina.CheckedChanged
        If chkKolicina.Checked() Then
            lblKolicina.Text = LR(2038)
        Else
            lblKolicina.Text = LR(929)
        End If
    End Sub

    ''' <summary>
    ''' Opens RMArtikalInfoForm modeless, always with VrstaPoziva Sifra, for whatever text the box
    ''' currently holds.
    ''' </summary>
    Private Sub lblSifra_Click(sender As Object, e As EventArgs) Handles lblSifra.Click
        If Not txtSifra.Text = "" Then
            Dim oArtikal As New RMArtikalInfoForm
            oArtikal.prosljedjenaSifra = txtSifra.Text
            oArtikal.VrstaPoziva = VrstaPozivaEnum.Sifra
            oArtikal.Show()
        End If
    End Sub

    Private Sub ceKontroleStavke_GotFocus(sender As Object, e As EventArgs) _
        Handles ceMPC.GotFocus, ceVPC.GotFocus, cePopust.GotFocus
        ' The value on entry is kept so Validating recalculates only after a real change.
        oldValue = CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Recalculation runs only when the value differs from the one stored on focus. Validation is
    ''' never cancelled.
    ''' </summary>
    Private Sub ceKontroleStavke_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) _
        Handles ceMPC.Validating, ceVPC.Validating, cePopust.Validating
        If oldValue <> CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue Then PreracunStavki(sender)
    End Sub

    ''' <summary>
    ''' A zero quantity skips conversion and recalculation. With the box checked, the value is
    ''' converted by classArtikal.VratiKolicinuPoPaketima for the code in txtSifra.
    ''' </summary>
    Private Sub ceKolicina_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceKolicina.Validating
        Dim ceKol As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If ceKol.EditValue <> 0 Then
            ' A checked box means the quantity was entered in packages.
            If chkKolicina.Checked Then
                ceKol.EditValue = classArtikal.VratiKolicinuPoPaketima(txtSifra.Text, ceKol.EditValue)
            End If
            PreracunStavki(ceKol)
        End If
        ' The checkbox and label are reset after every validation, so the package conversion
        ' applies to a single entry only.
        chkKolicina.Checked = False
        lblKolicina.Text = LR(929, -1)
    End Sub
End Class
