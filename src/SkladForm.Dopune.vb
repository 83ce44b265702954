' Members of SkladForm that its callers use but none of its pieces declares.

Partial Public Class SkladForm

    ''' <summary>The kind of warehouse the list shows (1 wholesale, 2 retail, 3 production), set by the menu before Show.</summary>
    Public Property VrstaSkladista() As Short
        Get
            Return _vrstaSkladista
        End Get
        Set(ByVal value As Short)
            _vrstaSkladista = value
        End Set
    End Property

    ''' <summary>The deposit amount is entered only when the warehouse uses deposits (the designer leaves it disabled).</summary>
    Private Sub cePologSeKoristi_CheckedChanged(sender As Object, e As EventArgs) Handles cePologSeKoristi.CheckedChanged
        ceIznosPologa.Enabled = cePologSeKoristi.Checked
    End Sub

    ''' <summary>The amount for promotions is entered only when coupons are given for promotions.</summary>
    Private Sub ceKuponZaAkcije_CheckedChanged(sender As Object, e As EventArgs) Handles ceKuponZaAkcije.CheckedChanged
        ceIznosZaAkcije.Enabled = ceKuponZaAkcije.Checked
    End Sub

    ''' <summary>The partner for points is entered only when coupons are given for points.</summary>
    Private Sub ceKuponZaBodove_CheckedChanged(sender As Object, e As EventArgs) Handles ceKuponZaBodove.CheckedChanged
        txtPartnerZaBodove.Enabled = ceKuponZaBodove.Checked
    End Sub

    ''' <summary>The help chapter of the kind of warehouse the list shows (wholesale, retail shops, production).</summary>
    Private Sub SkladForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case VrstaSkladista
            Case 2 : HelpPoziv(PoglavljeHelpa.Maloprodaja_DefiniranjeProdavnica)
            Case 3 : HelpPoziv(PoglavljeHelpa.Proizvodnja_DefiniranjeSkladista)
            Case Else : HelpPoziv(PoglavljeHelpa.Veleprodaja_DefiniranjeSkladista)
        End Select
        e.Cancel = True
    End Sub

    ''' <summary>The list, with the title and firm that PrintableComponent1_CreateReportHeaderArea draws.</summary>
    ''' <summary>While the editor is shown (LockBasicWindow) this button saves the warehouse.</summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then Snimi() Else PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    ''' <summary>While the editor is shown this button cancels the edit and returns to the list.</summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            Return
        End If
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The warehouses of the kind the menu chose, active or not (this is where they are defined),
    ''' and the lookups the editor needs (PopulateComboBoxova).
    ''' </summary>
    Private Sub SkladForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GControl.DataSource = classSklad.PopulateGridSklad(False, CByte(VrstaSkladista))
        PopulateComboBoxova()
        isLoading = False
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = System.Windows.Forms.MouseButtons.Left And e.Clicks >= 2 And e.RowHandle >= 0 Then Izmjeni()
    End Sub

    ''' <summary>Ctrl+P prints the list, as on the other screens.</summary>
    Private Sub SkladForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.P AndAlso Not isLockedWindow Then PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub SkladForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If dvPrava IsNot Nothing Then dvPrava.Dispose()
    End Sub

    ''' <summary>The warehouse's document header takes the firm's data (name, address, numbers, text and heights).</summary>
    Private Sub btnPreuzmiZaglavlje_Click(sender As Object, e As EventArgs) Handles btnPreuzmiZaglavlje.Click
        Dim f As classMojaFirma = GetFirma()
        txtNaziv.Text = f.FirmaIme : txtAdresa.Text = f.Adresa : txtZIP.Text = f.ZIP
        txtTelefon.Text = f.Tel : txtFax.Text = f.Fax : txtEmail.Text = f.Email : txtWWW.Text = f.WWWW
        txtJIB.Text = f.JIB : txtPIB.Text = f.PIB : txtSud.Text = f.SUD : txtDirektor.Text = f.Direktor
        txtRTF.Text = f.RTF : txtFakturaFormula.Text = f.FakturaFormula
        txtVisinaHeadera.Text = CStr(f.VisinaHeader) : txtVisinaFooter.Text = CStr(f.VisinaFooter)
    End Sub

    ''' <summary>The editor's fields by the tblSklad column each one keeps (the columns classSklad and the list read).</summary>
    Private Function PoljaSkladista() As Dictionary(Of String, DevExpress.XtraEditors.TextEdit)
        Return New Dictionary(Of String, DevExpress.XtraEditors.TextEdit) From {
            {"SKL_NAZIV", txtNazivSkladista}, {"SKH_NAZIV", txtNaziv}, {"SKH_ADRESA", txtAdresa}, {"SKH_ZIP", txtZIP},
            {"SKH_TEL", txtTelefon}, {"SKH_FAX", txtFax}, {"SKH_EMAIL", txtEmail}, {"SKH_WEB", txtWWW}, {"SKH_JIB", txtJIB},
            {"SKH_PDV", txtPIB}, {"SKH_SUD", txtSud}, {"SKH_BANKA", txtBanka}, {"SKH_RACUN", txtRacun},
            {"SKH_DIREKTOR", txtDirektor}, {"SKH_RTF", txtRTF}, {"SKH_OBRJED", txtObrJed}, {"SKH_FAKTURAFORMULA", txtFakturaFormula},
            {"SKH_VISINAHEADERA", txtVisinaHeadera}, {"SKH_VISINAFOOTERA", txtVisinaFooter}}
    End Function

    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        isLockedWindow = ulaz
        ' The editor is placed over the hidden list, since the designer puts it elsewhere.
        If ulaz Then xTC.Location = New Point(GControl.Left, GControl.Top)
        GControl.Visible = Not ulaz
        xTC.Visible = ulaz
        btnNovi.Visible = Not ulaz
        btnIzmjeni.Visible = Not ulaz
        btnBrisi.Visible = Not ulaz
        cboOpcije.Visible = Not ulaz
        btnPrintaj.Text = If(ulaz, LR(162, 0), LR(160, 0))
        btnIzlaz.Text = If(ulaz, LR(15, 0), LR(56, 1))
        If ulaz Then txtNazivSkladista.Focus() Else GControl.Focus()
    End Sub

    Private Sub Novi()
        LockBasicWindow(True)
        For Each t As DevExpress.XtraEditors.TextEdit In PoljaSkladista().Values
            t.Text = String.Empty
        Next
        lbnObrJed.Text = ""
        ceAktivno.Checked = True
        ceWeb.Checked = False
        myID = 0
        lblIDSkladista.Text = ""
        isNew = True
    End Sub

    Private Sub Izmjeni()
        If GView.FocusedRowHandle < 0 Then Return
        Dim red As DataRow = GView.GetFocusedDataRow()
        If red Is Nothing Then Return
        myRowIndex = GView.FocusedRowHandle
        LockBasicWindow(True)
        For Each p In PoljaSkladista()
            p.Value.Text = If(red.Table.Columns.Contains(p.Key), NullToPrazno(red(p.Key)), "")
        Next
        lbnObrJed.Text = classObrJed.GetObrJedNaziv(txtObrJed.Text)
        ceAktivno.Checked = BitUBoolean(NullToNula(red("SKL_AKTIVNO")))
        ceWeb.Checked = red.Table.Columns.Contains("SKL_WEB") AndAlso BitUBoolean(NullToNula(red("SKL_WEB")))
        myID = CShort(red("SKL_ID"))
        lblIDSkladista.Text = CStr(myID)
        ' The users' rights on this warehouse.
        dvPrava = New DataView(classSklad.cacheSkladUserRights)
        If classSklad.cacheSkladUserRights.Columns.Contains("SUR_SKLADISTE") Then dvPrava.RowFilter = "SUR_SKLADISTE = " & myID
        GCprava.DataSource = dvPrava
        RefreshSlikaThreadStart()
        isNew = False
    End Sub

    ''' <summary>
    ''' A click on the header or footer picture picks the picture from a file (as MojaFirmaForm's pictures do);
    ''' imgHeader_ImageChanged / imgFooter_ImageChanged mark it for saving.
    ''' </summary>
    Private Sub Slika_Click(sender As Object, e As EventArgs) Handles imgHeader.Click, imgFooter.Click
        If TypeOf e Is MouseEventArgs AndAlso CType(e, MouseEventArgs).Button <> MouseButtons.Left Then Exit Sub
        Using ofd As New OpenFileDialog
            ofd.Filter = "Slike|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            If ofd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            CType(sender, DevExpress.XtraEditors.PictureEdit).Image = Image.FromFile(ofd.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' The link under a picture saves the changed header or footer picture of the warehouse where classSklad.LoadImages
    ''' reads it back and the printed documents take the warehouse's logo (classSklad.PutSlikeSkladista), in the firm's
    ''' image format, as MojaFirmaForm saves the firm's; an emptied picture is deleted. A warehouse not yet saved has
    ''' no number to keep it under.
    ''' </summary>
    Private Sub SnimiSliku(ByVal JeLiHeader As Boolean)
        If Not If(JeLiHeader, bSlikaHeaderPromjenjena, bSlikaFooterPromjenjena) OrElse lblIDSkladista.Text = "" Then Exit Sub
        Dim put As String = classSklad.PutSlikeSkladista(CInt(lblIDSkladista.Text), JeLiHeader)
        Dim slika As Image = If(JeLiHeader, imgHeader, imgFooter).Image
        If slika Is Nothing Then
            If IO.File.Exists(put) Then IO.File.Delete(put)
        Else
            slika.Save(put, If(GetFirma.ImageExtenzija = ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg, System.Drawing.Imaging.ImageFormat.Png))
        End If
        If JeLiHeader Then
            bSlikaHeaderPromjenjena = False
        Else
            bSlikaFooterPromjenjena = False
        End If
        Sviraj("STAVKA")
    End Sub

    Private Sub lblHeaderPicture_Click(sender As Object, e As EventArgs) Handles lblHeaderPicture.Click
        SnimiSliku(True)
    End Sub

    Private Sub lblFooterPicture_Click(sender As Object, e As EventArgs) Handles lblFooterPicture.Click
        SnimiSliku(False)
    End Sub

    ''' <summary>Saves the warehouse (Snimi_Sklad) and shows the list as the server now has it.</summary>
    Private Sub Snimi()
        If txtNazivSkladista.Text.Trim = "" Then
            WarningMessage(LR(176, -1) + vbCrLf + " - " + lblNazivSkladista.Text + vbCrLf + vbCrLf + LR(352, -1))
            txtNazivSkladista.Focus()
            Return
        End If
        Dim dt As New DataTable("tblSklad")
        dt.Columns.Add("SKL_ID", GetType(Integer))
        dt.Columns.Add("SKL_VRSTA_SKLADISTA", GetType(Integer))
        dt.Columns.Add("SKL_AKTIVNO", GetType(Boolean))
        dt.Columns.Add("SKL_WEB", GetType(Boolean))
        Dim red As DataRow = dt.NewRow
        For Each p In PoljaSkladista()
            dt.Columns.Add(p.Key, If(p.Key.StartsWith("SKH_VISINA"), GetType(Decimal), GetType(String)))
            red(p.Key) = If(p.Key.StartsWith("SKH_VISINA"), CObj(NullToNula(p.Value.Text)), p.Value.Text)
        Next
        red("SKL_ID") = If(isNew, -1, CInt(myID))
        red("SKL_VRSTA_SKLADISTA") = VrstaSkladista
        red("SKL_AKTIVNO") = ceAktivno.Checked
        red("SKL_WEB") = ceWeb.Checked
        dt.Rows.Add(red)
        Dim id As Short = classSklad.Snimi(isNew, dt)
        If id <= 0 Then Return
        Sviraj("STAVKA")
        LockBasicWindow(False)
        GControl.DataSource = classSklad.PopulateGridSklad(False, CByte(VrstaSkladista))
        GView.FocusedRowHandle = GView.LocateByValue(0, colSKL_ID, id)
    End Sub

    Private Sub Brisi()
        If GView.FocusedRowHandle < 0 Then Return
        Dim id As Short = CShort(GView.GetFocusedRowCellValue(colSKL_ID))
        ShowYesNo(LR(2362, -1) & " " & id & " - " & NullToPrazno(GView.GetFocusedRowCellValue(colSKL_NAZIV)), "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Return
        If classSklad.Brisi(id) Then GControl.DataSource = classSklad.PopulateGridSklad(False, CByte(VrstaSkladista))
    End Sub

End Class
