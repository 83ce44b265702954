Imports System.ComponentModel
Imports DevExpress.XtraEditors

Public Class VirmaniDobavForm
    ''' <summary>
    ''' Built once, on the first PopulateGrid call, as a check-mark column on GView. It stays
    ''' Nothing until the grid has been loaded, which Prenesi checks before reading the selection
    ''' count.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    ''' <summary>
    ''' Guards the one-time creation of selektiranO, so later refreshes reuse the same check-mark
    ''' column instead of adding another.
    ''' </summary>
    Private bDodaoSelect As Boolean = False
    Private cPartner As classPartneri
    ''' <summary>
    ''' The supplier code the grid was last loaded for. Prenesi builds the recipient from this
    ''' value, not from the text box, so editing the box without refreshing does not change the
    ''' payee.
    ''' </summary>
    Private sUcitaniDobavljac As String = String.Empty
    ''' <summary>
    ''' Prenesi creates new order rows from this table and appends them to it. The caller must set
    ''' it before a transfer, and its columns must include every VI_ field written below.
    ''' </summary>
    Friend dtPrenos As DataTable
    ''' <summary>
    ''' Called with dtPrenos after a successful save. When it is Nothing, the orders are still
    ''' saved, but the form's DialogResult is not set to OK.
    ''' </summary>
    Private _SetDobavljaciCallback As KnjizenjeDelegat

    Public WriteOnly Property SetDobavljaciCallback As KnjizenjeDelegat
        Set(value As KnjizenjeDelegat)
            _SetDobavljaciCallback = value
        End Set

    End Property

    ''' <summary>
    ''' Cancelling the event stops the form from entering its built-in help-cursor mode after the
    ''' help topic opens.
    ''' </summary>
    Private Sub VirmaniDobavForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1801)
        e.Cancel = True
    End Sub

    Private Sub VirmaniDobavForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' The supplier-name label starts empty. The refresh button checks this label, so nothing can
    ''' be loaded until a supplier has been resolved.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(153, -1) & " " & LR(129, -1)
        btnIzlaz.Text = LR(56, 1)
        btnPrenesi.Text = LR(2224, 0)
        btnOsvjezi.Text = LR(2220, 0)
        lblDobavljac.Text = LR(497, -1)
        lbnDobavljac.Text = String.Empty

        colRACUN.Caption = LR(1522, -1)
        colDATUM.Caption = LR(261, -1)
        colIZNOS.Caption = LR(709, -1)
        colZATVORENO.Caption = LR(1183, -1)
        colOTVORENO.Caption = LR(1914, -1)
        colOPIS.Caption = LR(182, -1)
        cePrikaziSve.Text = LR(325, -1)
        ceZbirno.Text = LR(2250, -1)

    End Sub

    ''' <summary>
    ''' Loads the documents for the supplier in the text box and resets all ticks.
    ''' </summary>
    Private Sub PopulateGrid()
        SetHourGlass(True)

        Dim idSifra As String = String.Empty
        ' The quoted code is passed to EncryptString, and idSifra, as it stands after that call,
        ' is prefixed to the result to form the key sent to the query.
        Dim sifra = EncryptString("'" & txtDobavljac.Text & "'", idSifra)
        sifra = idSifra & sifra
        ' The show-all box and the firm's ordering setting (inverted here) are read only at load
        ' time, so changing the box needs another refresh.
        GCRacuni.DataSource = clsZatvaranjeStavki.ZatvaranjeRacunaKupDob(Now, sifra, False, Not GetFirma.ZatvaranjeHronoloski, cePrikaziSve.Checked, False, 1, 0)
        sUcitaniDobavljac = txtDobavljac.Text

        If bDodaoSelect = False Then
            bDodaoSelect = True
            selektiranO = New GridCheckMarkSelection(GView, False)
            selektiranO.CheckMarkColumn.VisibleIndex = 0
        End If
        ' Clearing after every load drops ticks that referred to rows of the previous data source.
        selektiranO.ClearSelection()

        SetHourGlass(False)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        Prenesi()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        ' Both the code and the resolved name must be present. The name is filled only by a
        ' successful lookup in txtDobavljac_LostFocus or by PartnerCallback.
        If String.IsNullOrEmpty(txtDobavljac.Text) Then
            Exit Sub
        End If

        If String.IsNullOrEmpty(lbnDobavljac.Text) Then
            Exit Sub
        End If

        PopulateGrid()

    End Sub

    ''' <summary>
    ''' Turns the ticked grid rows into saved payment orders: one order per document by default, or
    ''' one combined order when ceZbirno is checked.
    ''' </summary>
    Private Sub Prenesi()
        Dim jmID As Integer
        If selektiranO Is Nothing Then
            jmID = 0
        Else
            jmID = selektiranO.SelectedCount
        End If

        ' A zero count also covers the case where the grid was never loaded and selektiranO is
        ' still Nothing.
        If jmID = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        If ceZbirno.Checked = False Then
            ' If a save fails partway, the sub exits. Orders saved in earlier iterations remain in
            ' dtPrenos, but the callback is not called and the form stays open.
            For i As Integer = 0 To selektiranO.SelectedCount - 1
                Dim dr As DataRow = DirectCast(selektiranO.GetSelectedRow(i), DataRowView).Row
                Dim rowVirmani As DataRow = dtPrenos.NewRow
                cPartner = New classPartneri(sUcitaniDobavljac)

                ' NewInt gives a provisional key so the row can be built. It is replaced by the id
                ' that Snimi returns.
                rowVirmani("VI_VIRMANID") = NewInt()
                rowVirmani("VI_UPLATIO") = GetFirma.FirmaIme & "," & GetFirma.Adresa & "," & GetFirma.Tel
                rowVirmani("VI_SVRHA") = "Uplata po  " & dr("RACUN")
                rowVirmani("VI_PRIM") = cPartner.Naziv & "," & cPartner.Ulica & "," & cPartner.GradIme
                rowVirmani("VI_MJESTO") = GetFirma.GradIme
                rowVirmani("VI_DATUM") = FormatDateTime(Now, DateFormat.ShortDate)
                rowVirmani("VI_RAC1") = GetFirma.RacunPlate
                rowVirmani("VI_RAC2") = cPartner.BankaRacun
                ' The document's open amount, formatted with two decimals and the current
                ' culture's separators.
                rowVirmani("VI_KM") = FormatNumber(dr("OTVORENO"), 2)
                rowVirmani("VI_HITNO") = String.Empty
                rowVirmani("VI_BPO") = String.Empty
                rowVirmani("VI_VRSTAU") = String.Empty
                rowVirmani("VI_VRSTAP") = String.Empty
                rowVirmani("VI_OPCINA") = String.Empty
                rowVirmani("VI_BUORG") = String.Empty
                ' The document number serves both in the purpose text and as the reference field.
                rowVirmani("VI_PNB") = dr("RACUN")
                rowVirmani("VI_OD") = DBNull.Value
                rowVirmani("VI_DO") = DBNull.Value
                rowVirmani("VI_TIPVIRMANA") = 0
                ' The orders' table holds VI_SELECT as a Boolean (VirmaniForm writes BitUBoolean(1)); the bit's text "1" was refused.
                rowVirmani("VI_SELECT") = BitUBoolean(1)
                rowVirmani("VI_TIP") = LR(153, -1)

                Dim id As Integer = 0
                ' A return of 0 is treated as a failed save.
                id = classVirmani.Snimi(True, rowVirmani)
                If id = 0 Then
                    cPartner.Dispose()
                    Exit Sub
                Else
                    rowVirmani("VI_VIRMANID") = id
                    dtPrenos.Rows.Add(rowVirmani)

                    cPartner.Dispose()

                    Continue For
                End If
            Next

            ' DialogResult is set only when a callback exists, so without one the form stays open
            ' after saving.
            If _SetDobavljaciCallback IsNot Nothing Then
                _SetDobavljaciCallback(dtPrenos)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If

        Else

            Dim drFak As DataRow
            Dim nZbirno As Decimal = 0.0
            ' Each number is appended with a leading space, so documents A1 and A2 give " A1 A2",
            ' and the purpose text then reads with extra spacing.
            Dim sRacuni As String = ""
            For i As Integer = 0 To selektiranO.SelectedCount - 1
                drFak = DirectCast(selektiranO.GetSelectedRow(i), DataRowView).Row
                ' Each open amount is rounded to two places by FMDec before being added, so the
                ' total is a sum of rounded values. For example, 100.00 and 50.50 give 150.50.
                nZbirno = nZbirno + FMDec(drFak("OTVORENO"), 2)
                sRacuni = sRacuni & " " & drFak("RACUN")
            Next

            Dim drPrenos As DataRow = DirectCast(selektiranO.GetSelectedRow(0), DataRowView).Row
            Dim rowVirmani1 As DataRow = dtPrenos.NewRow
            cPartner = New classPartneri(sUcitaniDobavljac)

            rowVirmani1("VI_VIRMANID") = NewInt()
            rowVirmani1("VI_UPLATIO") = GetFirma.FirmaIme & "," & GetFirma.Adresa & "," & GetFirma.Tel
            rowVirmani1("VI_SVRHA") = "Uplata po  " & sRacuni
            rowVirmani1("VI_PRIM") = cPartner.Naziv & "," & cPartner.Ulica & "," & cPartner.GradIme
            rowVirmani1("VI_MJESTO") = GetFirma.GradIme
            rowVirmani1("VI_DATUM") = FormatDateTime(Now, DateFormat.ShortDate)
            rowVirmani1("VI_RAC1") = GetFirma.RacunPlate
            rowVirmani1("VI_RAC2") = cPartner.BankaRacun
            rowVirmani1("VI_KM") = FormatNumber(nZbirno, 2)
            rowVirmani1("VI_HITNO") = String.Empty
            rowVirmani1("VI_BPO") = String.Empty
            rowVirmani1("VI_VRSTAU") = String.Empty
            rowVirmani1("VI_VRSTAP") = String.Empty
            rowVirmani1("VI_OPCINA") = String.Empty
            rowVirmani1("VI_BUORG") = String.Empty
            ' The combined order covers several documents, so no single reference number is
            ' written.
            rowVirmani1("VI_PNB") = String.Empty
            rowVirmani1("VI_OD") = DBNull.Value
            rowVirmani1("VI_DO") = DBNull.Value
            rowVirmani1("VI_TIPVIRMANA") = 0
            rowVirmani1("VI_SELECT") = BitUBoolean(1)
            rowVirmani1("VI_TIP") = LR(153, -1)

            Dim id As Integer = 0
            ' On failure nothing is added to dtPrenos, and the form stays open.
            id = classVirmani.Snimi(True, rowVirmani1)
            If id = 0 Then
                cPartner.Dispose()
                Exit Sub
            Else
                rowVirmani1("VI_VIRMANID") = id
                dtPrenos.Rows.Add(rowVirmani1)

                cPartner.Dispose()

                If _SetDobavljaciCallback IsNot Nothing Then
                    _SetDobavljaciCallback(dtPrenos)
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Resolves the typed code to a partner name. When no name is found, the partner picker opens,
    ''' searching by name if the text starts with "-".
    ''' </summary>
    Private Sub txtDobavljac_LostFocus(sender As Object, e As EventArgs) Handles txtDobavljac.LostFocus
        Dim txt As TextEdit = CType(sender, TextEdit)
        If txt.Text <> "" Then
            cPartner = New classPartneri(txt.Text)
            If cPartner.Naziv <> "" Then
                lbnDobavljac.Text = cPartner.Naziv
            Else

                Dim dlg As New PartneriForm(1)
                If txt.Text.StartsWith("-") Then
                    dlg.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                ' On a pick, PartnerCallback writes the chosen code and name back into the box and
                ' the label.
                dlg.SetPartnerCallBack = AddressOf PartnerCallback
                dlg.PosiljalacVrijednost = txt.Text
                Dim rezultat As DialogResult = dlg.ShowDialog(Me)
                ' Anything other than OK clears both fields, so a refresh will refuse to load an
                ' unresolved supplier.
                If rezultat <> Windows.Forms.DialogResult.OK Then
                    txt.Text = String.Empty
                    lbnDobavljac.Text = String.Empty
                End If
                dlg.Close()
                dlg.Dispose()

            End If
            ' The shared cPartner field is disposed here. Prenesi later assigns fresh instances
            ' rather than reusing this one.
            cPartner.Dispose()
        Else
            lbnDobavljac.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Sets the code and the name together, which satisfies both checks in btnOsvjezi_Click.
    ''' </summary>
    Private Sub PartnerCallback(ByVal novaSifra As String, ByVal noviNaziv As String)
        txtDobavljac.Text = novaSifra
        lbnDobavljac.Text = noviNaziv
    End Sub
End Class
