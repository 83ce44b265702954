' Loads and shows a warehouse form's header and footer pictures, lookup lists and code fields
' while keeping slow work off the UI thread. RefreshSlikaThreadStart starts one background thread
' per picture, and RefreshSlikaThreadEnd takes each result, shows it and resets that side's
' changed flag. The partner, account and unit fields look up typed codes on Validating or
' LostFocus. When a code is not found, a picker dialog opens, and its callback writes the choice
' back, so trenutniDelegatPartnera or trenutniTXT must be set before the dialog is shown. The
' promo-account lookup is queried through an asynchronous delegate and then bound on the UI thread
' through Invoke.
Imports System.IO

Partial Public Class SkladForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Carries a DataTable from the worker thread to the UI thread through Invoke.
    ''' </summary>
    Private Delegate Sub DataDelegat(ByVal myDT As DataTable)
    ''' <summary>
    ''' Signature used by PopulateComboBoxova to run the lookup loading asynchronously with
    ''' BeginInvoke.
    ''' </summary>
    Private Delegate Sub ComboDelegat()

    Public Delegate Sub OsvjeziDelegate(ByVal isHeader As Boolean)

    ''' <summary>
    ''' Shows a waiting text in both picture boxes, then starts separate header and footer loader
    ''' threads, each with its own classSklad built with the header flag and the store id read from
    ''' lblIDSkladista. The threads are kept in fields so RefreshSlikaThreadEnd can check and abort
    ''' them, and they are background threads so they do not keep the process alive on exit.
    ''' </summary>
    Private Sub RefreshSlikaThreadStart()
        Me.imgHeader.Properties.NullText = "Slika se učitava...Molimo sačekajte..."
        Me.imgFooter.Properties.NullText = "Slika se učitava...Molimo sačekajte..."

        Dim os As New classSklad(Me, True)
        os.IDSklad = Me.lblIDSkladista.Text
        Me.RefreshHeaderThread = New System.Threading.Thread(AddressOf os.LoadImages)
        Me.RefreshHeaderThread.Name = "HeaderRefresh"
        Me.RefreshHeaderThread.IsBackground = True
        Me.RefreshHeaderThread.Start()

        Dim os2 As New classSklad(Me, False)
        os2.IDSklad = Me.lblIDSkladista.Text
        Me.RefreshFooterThread = New System.Threading.Thread(AddressOf os2.LoadImages)
        Me.RefreshFooterThread.Name = "FooterRefresh"
        Me.RefreshFooterThread.IsBackground = True
        Me.RefreshFooterThread.Start()
    End Sub


    ''' <summary>
    ''' An empty MyMessage means success, and the stream is shown only when it holds data. Either
    ''' side restores the placeholder text of both boxes, so the first loader to finish ends the
    ''' waiting text for both.
    ''' </summary>
    Sub RefreshSlikaThreadEnd(ByVal MyMessage As String, ByVal JeLiHeader As Boolean, ByVal ms As MemoryStream)
        If MyMessage = "" Then
            If Not (ms Is Nothing) AndAlso ms.Length > 0 Then
                If JeLiHeader Then
                    Me.imgHeader.Image = Image.FromStream(ms)
                Else
                    Me.imgFooter.Image = Image.FromStream(ms)
                End If
            End If
        Else
            MsgBox("ERROR: Load Slika:" & MyMessage)
        End If

        Me.imgHeader.Properties.NullText = LR(2073, -1)
        Me.imgFooter.Properties.NullText = LR(2073, -1)

        ' Assigning Image above raises ImageChanged, which sets the changed flag, so the flag is
        ' cleared afterwards to keep a picture loaded from the store from being treated as a user
        ' edit.
        If JeLiHeader Then
            If Me.RefreshHeaderThread.IsAlive Then
                Me.RefreshHeaderThread.Abort()
            End If
            bSlikaHeaderPromjenjena = False

        Else
            If Me.RefreshFooterThread.IsAlive Then
                Me.RefreshFooterThread.Abort()
            End If
            bSlikaFooterPromjenjena = False

        End If
    End Sub

    ''' <summary>
    ''' An empty entry clears the name label. A known code shows its name, and an unknown one opens
    ''' the partner picker. If the picker is not confirmed, the field is cleared and e.Cancel keeps
    ''' focus here until the entry is fixed. For example, typing "-Mar" opens the picker in
    ''' name-search mode with "-Mar" as its starting value.
    ''' </summary>
    Private Sub txtPartnerZaBodove_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPartnerZaBodove.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            Me.lbnPartnerZaBodove.Text = ""
        Else
            Me.cP = New classPartneri(txt.Text)
            If Me.cP.Naziv <> "" Then
                Me.lbnPartnerZaBodove.Text = Me.cP.Naziv
            Else
                Dim fPar As New PartneriForm(1)
                If txt.Text.StartsWith("-") Then
                    fPar.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                ' PartnerCallback reads this tag to decide which text box and label receive the
                ' picked partner, so it must be set before ShowDialog.
                trenutniDelegatPartnera = "PartnerZaBodove"
                fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallback)
                fPar.PosiljalacVrijednost = txt.Text
                If fPar.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    Me.lbnPartnerZaBodove.Text = ""
                    e.Cancel = True
                End If
                fPar.Close()
                fPar.Dispose()
            End If
            Me.cP.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as txtPartnerZaBodove_Validating, but tagged "PromoPartner" so the callback fills
    ''' the promo partner pair.
    ''' </summary>
    Private Sub txtPromoPartner_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPromoPartner.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            Me.lbnPromoPartner.Text = ""
        Else
            Me.cP = New classPartneri(txt.Text)
            If Me.cP.Naziv <> "" Then
                Me.lbnPromoPartner.Text = Me.cP.Naziv
            Else
                Dim fPar As New PartneriForm(1)
                If txt.Text.StartsWith("-") Then
                    fPar.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                trenutniDelegatPartnera = "PromoPartner"
                fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallback)
                fPar.PosiljalacVrijednost = txt.Text
                If fPar.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    Me.lbnPromoPartner.Text = ""
                    e.Cancel = True
                End If
                fPar.Close()
                fPar.Dispose()
            End If
            Me.cP.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Called by the partner picker when a partner is chosen. Any tag other than the two handled
    ''' ones leaves every field unchanged.
    ''' </summary>
    Private Sub PartnerCallback(ByVal sifra As String, ByVal Naziv As String)
        If trenutniDelegatPartnera = "PartnerZaBodove" Then
            lbnPartnerZaBodove.Text = Naziv
            txtPartnerZaBodove.Text = sifra
        ElseIf trenutniDelegatPartnera = "PromoPartner" Then
            lbnPromoPartner.Text = Naziv
            txtPromoPartner.Text = sifra
        End If
    End Sub
    ''' <summary>
    ''' The delegate itself is passed as the async state so HandleCallBackComboi can fetch it and
    ''' call EndInvoke.
    ''' </summary>
    Private Sub PopulateComboBoxova()
        Dim d As ComboDelegat = New ComboDelegat(AddressOf PopulateInicijalnoSviCombo)
        d.BeginInvoke(New AsyncCallback(AddressOf Me.HandleCallBackComboi), d)
    End Sub
    Private Sub PopulateInicijalnoSviCombo()
        Me.PopulateLookupPromoKonto()
    End Sub
    ''' <summary>
    ''' EndInvoke rethrows any exception raised while loading. It is reported on the UI thread, and
    ''' only if the form still has a handle, because BeginInvoke needs one.
    ''' </summary>
    Private Sub HandleCallBackComboi(ByVal rezult As IAsyncResult)
        Dim d As ComboDelegat = CType(rezult.AsyncState, ComboDelegat)
        Try
            d.EndInvoke(rezult)
        Catch ex As Exception
            If Me.IsHandleCreated Then Me.BeginInvoke(New Action(Sub() GlobalServiceMessage("SkladForm-PopulateComboBoxova", ex.ToString)))
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread. Columns are cleared first so a repeated load does not add a second
    ''' name column. The list shows SKL_NAZIV at width 200 and stores SKL_ID as the value.
    ''' </summary>
    Private Sub DisplayDataDelegatComboSkladista(ByVal myDT As DataTable)
        cboPromoKonto.Properties.Columns.Clear()
        cboPromoKonto.Properties.DataSource = myDT
        cboPromoKonto.Properties.ValueMember = "SKL_ID"
        cboPromoKonto.Properties.DisplayMember = "SKL_NAZIV"
        Dim c2 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        cboPromoKonto.Properties.Columns.Add(c2)
        myDT.Dispose()
    End Sub
    ''' <summary>
    ''' The query runs on the worker thread. Invoke then blocks it until the UI thread has bound the
    ''' table.
    ''' </summary>
    Private Sub PopulateLookupPromoKonto()
        Dim dt As DataTable = classSklad.PopulateLookupSklad(0, -1)
        Dim mDel As New DataDelegat(AddressOf DisplayDataDelegatComboSkladista)
        Me.Invoke(mDel, New Object() {dt})
    End Sub
    ''' <summary>
    ''' Opens the action coupons window only in online mode, as a child of the same MDI parent and
    ''' tied to this store's id.
    ''' </summary>
    Private Sub btnAkcijskiKuponi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAkcijskiKuponi.Click
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim frm As New SkladAkcijeForm
            frm.MdiParent = Me.MdiParent
            frm.mySkladiste = Me.myID
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub txtKonto_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKonto.EditValueChanged

    End Sub

    ''' <summary>
    ''' sender is typed Object, so SelectAll is resolved at run time, and every control listed must
    ''' expose it.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles ceIznosPologa.GotFocus, ceIznosZaAkcije.GotFocus, txtAdresa.GotFocus, txtBanka.GotFocus, txtBlagajna.GotFocus,
            txtDirektor.GotFocus, txtEmail.GotFocus, txtFax.GotFocus, txtInternaPotrosnjaP.GotFocus, txtInternaPotrosnjaR.GotFocus,
            txtJIB.GotFocus, txtKaloR.GotFocus, txtKonto.GotFocus, txtManjkoviP.GotFocus, txtManjkoviR.GotFocus,
            txtMarzaP.GotFocus, txtMarzaR.GotFocus, txtNabavnaP.GotFocus, txtNabavnaR.GotFocus, txtNaziv.GotFocus,
            txtPIB.GotFocus, txtPartnerZaBodove.GotFocus, txtPovecanjeVrijednosti.GotFocus, txtRacun.GotFocus,
            txtRealizacijaP.GotFocus, txtRealizacijaR.GotFocus, txtSmanjenjeVrijednosti.GotFocus, txtSud.GotFocus,
            txtTelefon.GotFocus, txtTrosSirovina.GotFocus, txtTrosarina.GotFocus, txtUkalkPorez.GotFocus,
            txtUlazniPDV.GotFocus, txtUlazniPDVUvoz.GotFocus, txtVisinaFooter.GotFocus, txtVisinaHeadera.GotFocus,
            txtViskoviP.GotFocus, txtViskoviR.GotFocus, txtVlastitiTrosak.GotFocus, txtWWW.GotFocus, txtZIP.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Runs on LostFocus, so unlike the Validating handlers it cannot hold focus. A failed pick
    ''' only clears the field and its tooltip.
    ''' </summary>
    Private Sub txtKonta_LostFocus(sender As Object, e As EventArgs) _
        Handles txtBlagajna.LostFocus, txtInternaPotrosnjaP.LostFocus, txtInternaPotrosnjaR.LostFocus, txtKaloR.LostFocus,
            txtKonto.LostFocus, txtManjkoviP.LostFocus, txtManjkoviR.LostFocus, txtMarzaP.LostFocus, txtMarzaR.LostFocus,
            txtNabavnaP.LostFocus, txtNabavnaR.LostFocus, txtPovecanjeVrijednosti.LostFocus, txtRealizacijaP.LostFocus,
            txtRealizacijaR.LostFocus, txtSmanjenjeVrijednosti.LostFocus, txtTrosSirovina.LostFocus, txtTrosarina.LostFocus,
            txtUkalkPorez.LostFocus, txtUlazniPDV.LostFocus, txtUlazniPDVUvoz.LostFocus, txtViskoviP.LostFocus,
            txtViskoviR.LostFocus, txtVlastitiTrosak.LostFocus
        ' An empty field gets no tooltip and skips the lookup.
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            txt.ToolTip = String.Empty
            Exit Sub
        End If
        cKonto = New classKonta(txt.Text)
        ' An empty name means the account was not found, so the chart of accounts opens with the typed
        ' text; KontoCallback fills the field held in trenutniTXT.
        If cKonto.NazivKonta <> "" Then
            txt.ToolTip = cKonto.NazivKonta
        Else
            Dim f As New KontniPlanForm()
            trenutniTXT = txt
            f.SetKontaCallBack = AddressOf KontoCallback
            ' A leading "-" switches the chart of accounts to search by name; otherwise it
            ' searches by code.
            If txt.Text.StartsWith("-") Then
                f.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                f.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            f.PosiljalacVrijednost = txt.Text
            If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txt.Text = ""
                txt.ToolTip = String.Empty
            End If
            f.Close()
        End If
        cKonto.Dispose()
    End Sub

    ''' <summary>
    ''' Writes the chosen account code and name into whichever field txtKonta_LostFocus stored in
    ''' trenutniTXT just before opening the dialog.
    ''' </summary>
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        trenutniTXT.Text = konto
        trenutniTXT.ToolTip = naziv
    End Sub

    ''' <summary>
    ''' Looks up the typed unit code and shows its name. An empty name opens the unit picker,
    ''' searching by name for a leading "-" and by code otherwise. A cancelled pick clears both the
    ''' field and the label.
    ''' </summary>
    Private Sub txtObrJed_LostFocus(sender As Object, e As EventArgs) Handles txtObrJed.LostFocus
        Dim ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        Dim DT As DataRow
        If Not ctl.Text = "" Then
            DT = classObrJed.GetObrJed(ctl.Text)
            If DT("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = DT("OJ_NAZIV")
            Else
                Dim cObrJed = New ObrJedForm
                cObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf Me.ObrJedCallBack)
                If ctl.Text.StartsWith("-") Then
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                cObrJed.PosiljalacVrijednost = ctl.Text
                If cObrJed.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = ""
                    lbnObrJed.Text = ""
                End If
                cObrJed.Close()
            End If
        Else
            lbnObrJed.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Called by the unit picker to fill the code field and its label.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

    ''' <summary>
    ''' Because assigning an image from RefreshSlikaThreadEnd also fires this event, that method
    ''' clears the flag again after a load.
    ''' </summary>
    Private Sub imgHeader_ImageChanged(sender As Object, e As EventArgs) Handles imgHeader.ImageChanged
        ' The header picture is saved only when this flag is set.
        bSlikaHeaderPromjenjena = True
    End Sub

    Private Sub imgFooter_ImageChanged(sender As Object, e As EventArgs) Handles imgFooter.ImageChanged
        ' The footer picture is saved only when this flag is set.
        bSlikaFooterPromjenjena = True
    End Sub

    ''' <summary>
    ''' With a client page 800 wide, the title box starts at 800\4+40 = 240 and is 400 wide, so it
    ''' sits 40 to the right of true centre. The firm name gets a 150 by 25 box at the origin.
    ''' </summary>
    Private Sub PrintableComponent1_CreateReportHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) _
        Handles PrintableComponent1.CreateReportHeaderArea
        ' The screen title is centred in a box half the page wide; the firm name sits top left.
        Dim textH As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
        textH.Font = New Font("Tahoma", 14, FontStyle.Bold)
        textH.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)
        
        Dim textF As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        textF.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        textF.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)
    End Sub

    Private Sub GViewPrava_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GViewPrava.CustomDrawRowIndicator
        ' The invalid row handle is shaded red; data rows show their number.
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' Handled stops the grid's own painting, so the standard indicator is drawn first and
            ' the translucent red fill (alpha 100) is laid over it.
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, rect)
            End Using
            ' The rectangle shrinks by one pixel so the border's right and bottom edges stay
            ' inside the indicator bounds.
            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1
            e.Cache.DrawRectangle(Pens.Red, rect)
        End If
        ' Row handles start at zero, so handle 0 shows "1". Negative handles, such as group rows,
        ' keep their default text.
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub
End Class
