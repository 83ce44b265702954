' Resolves a typed article code on the item editor, warns when that code is already in the item
' grid, and then loads the article's book stock, balance and price. Validating turns the typed
' text into an article and opens a price-list lookup dialog when nothing is found. Validated then
' applies the article and, if the code differs from OLDSifra, starts a background stock query. The
' myArtikalStruktura field carries the resolved article between these steps. The year selector
' switches the display mode and reloads the header and item grids, with isLoading preventing
' re-entry.
Imports System.Threading

Partial Public Class NivelacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Delegate Sub ToDoDelegat()

#Region "TextEdits"
    Private Sub txtSifra_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim ed As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If ed.Text = "" Then
            lbnSifra.Text = String.Empty
        Else
            ' An unchanged code skips resolving again, so the labels keep their current text.
            If OLDSifra = ed.EditValue Then Exit Sub
            ' The result goes into the shared field, because Validated and the stock query read it
            ' later.
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(ed.Text, _Konto, True)
            ' An empty label name means no article was resolved, so the lookup dialog opens,
            ' prefilled with the warehouse filter, any code that was found and the typed text.
            If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                Dim myPoziv As New CjenovnikForm
                myPoziv.FilterSkladista = _Konto
                myPoziv.VrstaSkladista = _vrstaSkladista
                myPoziv.SifraAkoJeIma = myArtikalStruktura.Sifra
                myPoziv.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
                myPoziv.PosiljalacVrijednost = ed.Text

                ' The first character picks the search mode: "/" searches by catalog number, "*"
                ' by barcode, "-" by name, and anything else by code. For example, "*123" opens a
                ' barcode search. The text cannot be empty here, because that case was handled
                ' above.
                Select Case ed.Text.Substring(0, 1)
                    Case "/" : myPoziv.VrstaPoziva = VrstaPozivaEnum.KatBr
                    Case "*" : myPoziv.VrstaPoziva = VrstaPozivaEnum.BarKod
                    Case "-" : myPoziv.VrstaPoziva = VrstaPozivaEnum.Naziv
                    Case Else : myPoziv.VrstaPoziva = VrstaPozivaEnum.Sifra
                End Select

                ' The dialog fills the editor through ArtikalPuniCallBack. Any result other than
                ' OK clears the editor and labels and cancels validation, so focus stays in the
                ' editor.
                myPoziv.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
                If myPoziv.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    txtSifra.Text = String.Empty
                    lblSifra.Text = LR(181)
                    lbnSifra.Text = String.Empty

                    e.Cancel = True
                End If
                myPoziv.Close()
                myPoziv.Dispose()
                ' Returning here skips the duplicate check and the label update on this pass.
                Exit Sub
            End If

            Dim isPromjenaSifre As Boolean = False
            Dim foundId As Integer = 0

            ' Searches the focused item view for a row with the same RMS_SIFRA. LocateByValue
            ' returns Int32.MinValue when nothing matches, and that is mapped to -1. An exception
            ' leaves the values as they were before the failing call.
            With CType(GCSta.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
                .BeginUpdate()
                Dim rowHandle As Integer = -1
                Dim pcolSifra As DevExpress.XtraGrid.Columns.GridColumn = .Columns("RMS_SIFRA")

                Try
                    rowHandle = .LocateByValue(rowHandle, pcolSifra, myArtikalStruktura.Sifra)
                    If rowHandle = Int32.MinValue Then
                        rowHandle = -1
                    Else
                        foundId = .GetRowCellValue(rowHandle, colRMS_ID)
                    End If
                Catch ex As Exception
                End Try
                .EndUpdate()

                ' A match is a conflict for a new item. For an edited item it is a conflict only
                ' when the found RMS_ID differs from staId, so finding the row being edited is not
                ' one.
                If rowHandle <> -1 Then
                    If isNew Then
                        isPromjenaSifre = True
                    Else
                        ' stavka postoji, i treba upozoriti da li zamjeniti sifru
                        If staId <> foundId Then isPromjenaSifre = True
                    End If
                    If isPromjenaSifre Then
                        ShowYesNo(LR(1502), LR(1503), LR(21), False)
                        ' Answering No clears the editor and label and cancels validation.
                        If gYesNo = ENUM_YES_NO.NO Then
                            ed.EditValue = String.Empty
                            lbnSifra.Text = String.Empty
                            e.Cancel = True
                            Exit Sub
                        End If
                    End If
                End If
            End With
            lblSifra.Text = LR(181)
            ' The typed text is replaced by the resolved Sifra.
            ed.EditValue = myArtikalStruktura.Sifra
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu
        End If

    End Sub

    Private Sub txtSifra_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSifra.Validated
        Dim ed As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If ed.EditValue = String.Empty Then Exit Sub
        ' A new item always applies the article settings. An existing item passes whether the code
        ' changed.
        If isNew Then
            PostaviStvariZaArtikal(ed.EditValue, True)
        Else
            PostaviStvariZaArtikal(ed.EditValue, OLDSifra <> ed.EditValue)
        End If

        ' The stock reload and price recalculation run only for a code that differs from OLDSifra.
        If OLDSifra = ed.EditValue Then Exit Sub
        PopulateStanjaArtiklaPoSkladistima(ed.EditValue)
        PreracunStavki(ceNovaCijena)
    End Sub
    ''' <summary>
    ''' Writes the chosen code and resolves it again, so myArtikalStruktura and the label match the
    ''' selection.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, ByVal JM As String, ByVal Vrsta As Short, ByVal NazivZaLablu As String, ByVal LokacijaOpis As String)
        lbnSifra.Text = NazivZaLablu
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        lbnSifra.Text = myArtikalStruktura.NazivZaLablu
    End Sub
#End Region
#Region "SaldoStanje"
    Private Sub PopulateStanjaArtiklaPoSkladistima(ZaSifru As String)
        ' Offline, the stock fields are left as they are. Vrsta "347" shows zero stock without a
        ' query.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If myArtikalStruktura.Vrsta = "347" Then
                txtKnjigStanje.Text = FMDec(0, gK)
                Exit Sub
            End If

            ' DoEvents lets the progress indicator paint before the query starts. The query takes
            ' the code and the focused header's document date.
            ProgressStanja.Visible = True
            Application.DoEvents()
            Dim myClasa As New classRMSta(Me, "StanjaPoSkladistima", Name)
            myClasa.P03_RMS_SIFRA = ZaSifru
            myClasa.P40_RMS_DATUM_VRIJEME = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)

            ' The query runs on a background thread so the form stays responsive, and IsBackground
            ' keeps it from holding the process open.
            stanjeArtiklaThread = New System.Threading.Thread(Sub() myClasa.StanjeSaldoArtiklaNaSkladistuAsync(_Konto, _vrstaSkladista))
            stanjeArtiklaThread.IsBackground = True
            stanjeArtiklaThread.Name = "StanjeArtikla"
            stanjeArtiklaThread.Start()
        End If
    End Sub

    Friend Sub PopulateStanjaArtiklaCallBack(ByVal xDT As DataTable, ByVal msg As String)
        ' Stock is reset to zero first. A non-empty msg means the query failed, so the progress
        ' indicator is hidden and a warning is shown.
        txtKnjigStanje.Text = FormatNumber(0, gK)
        If msg <> String.Empty Then
            ProgressStanja.Visible = False
            WarningMessage(msg)
            Exit Sub
        End If

        ' Only the first row is used. With no rows, stock stays at zero and the balance and price
        ' keep their old text.
        For Each dRow As DataRow In xDT.Rows
            txtKnjigStanje.Text = FormatNumber(dRow("STANJE"), gK)
            txtKnjigSaldo.Text = FormatNumber(dRow("SALDO"), 2)
            ' Zero stock takes the book price from the new price. For example, stock 0 and a new
            ' price of 12.50 give a book price of 12.50, which is also copied into ceStaraCijena.
            If CDec(txtKnjigStanje.Text) = 0 Then
                txtKnjigCijena.Text = FormatNumber(ceNovaCijena.Text, 2)
            Else
                txtKnjigCijena.Text = FormatNumber(dRow("CIJENA"), 2)
            End If
            ceStaraCijena.EditValue = FMDec(CDec(txtKnjigCijena.Text), 2)
            Exit For
        Next

        ProgressStanja.Visible = False
    End Sub
#End Region

    Private Sub ceNovaCijena_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceNovaCijena.Validating
        PreracunStavki(ceNovaCijena)
    End Sub

    ''' <summary>
    ''' The effective right is the user's Nivelacije right. The warehouse node's right replaces it
    ''' when that right is below PravaKorisnika.Novi and lower than the user's. A missing node
    ''' counts as 0.
    ''' </summary>
    Private Sub PostaviPravo(Skladiste As Short)
        Dim nd As DevExpress.XtraTreeList.Nodes.TreeListNode
        nd = TLV.FindNodeByFieldValue("SKL_ID", Skladiste)
        Dim nPravo As Short = 0
        If nd IsNot Nothing Then
            nPravo = nd.GetValue(tlvVrstaPrava)
        End If
        Dim APravo As Short = GetUser.UserRights(gFirmaGUID).Nivelacije
        trenutnoPravo = APravo
        If nPravo < PravaKorisnika.Novi AndAlso APravo > nPravo Then trenutnoPravo = nPravo
    End Sub
    Private Sub cboGodina_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGodina.EditValueChanged
        If isLoading Then Exit Sub
        isLoading = True

        ' "Dnevnik" selects mode 0 with the default colours. Any other value selects mode 1 with a
        ' LemonChiffon background.
        If cboGodina.EditValue = "Dnevnik" Then
            TLV.Appearance.Empty.BackColor = _DefBGColor
            TLV.Appearance.Row.BackColor = _DefBGColor
            myPRIKAZ = 0
        Else
            TLV.Appearance.Empty.BackColor = Color.LemonChiffon
            TLV.Appearance.Row.BackColor = Color.LemonChiffon
            myPRIKAZ = 1
        End If

        PopulateGridZaglavlja()
        ' Loads the items of the focused header. If there are no headers, it clears the item grid
        ' and updates the buttons.
        If GVZag.RowCount > 0 Then
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        Else
            GCSta.DataSource = Nothing
            ButtonsEnabled()
        End If

        isLoading = False
    End Sub

End Class
