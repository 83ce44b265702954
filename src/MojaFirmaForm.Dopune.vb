' Members of MojaFirmaForm that its other pieces use but none declares.
Imports System.IO

Partial Public Class MojaFirmaForm

    ''' <summary>
    ''' Saves the firm: the form's fields (those LoadFields shows, the real-estate ones only when
    ''' GL_REAL is on, as there) over the firm's other data as GetFirma has it, through
    ''' CloudSifrarnici3.Snimi_MojaFirma; an answer other than empty is shown, else the firm is
    ''' read again (OsvjeziMojaFirma) and the form closes.
    ''' </summary>
    Private Sub Save()
        Dim c As New CloudSifrarnici3.classMojaFirma
        For Each p As Reflection.PropertyInfo In GetType(CloudSifrarnici3.classMojaFirma).GetProperties()
            Dim izvor As Reflection.PropertyInfo = GetType(classMojaFirma).GetProperty(p.Name)
            If izvor Is Nothing OrElse Not p.CanWrite OrElse izvor.GetIndexParameters.Length > 0 Then Continue For
            Try
                p.SetValue(c, izvor.GetValue(GetFirma(), Nothing), Nothing)
            Catch ex As Exception
            End Try
        Next
        c.FirmaIme = txtNazivFirme.Text
        c.Adresa = txtAdresa.Text
        c.GradID = LookUpGrad.EditValue
        c.ZIP = txtZip.Text
        c.Tel = txtTelefon.Text
        c.Fax = txtFax.Text
        c.WWWW = txtWWW.Text
        c.Email = txtEmail.Text
        c.DomVal = LookUpValuta.EditValue
        c.JIB = txtJIB.Text
        c.PIB = txtPDV.Text
        c.Statistika = txtStatistika.Text
        c.SUD = txtSUD.Text
        c.Direktor = txtDirektor.Text
        c.RTF = txtRTF.Text
        c.LyonessID = txtLyoness.Text
        c.PracenjeFEFO = cboPracenjeRokova.SelectedIndex
        c.LyonessSecret = txtLyonessSecret.Text
        c.LyonessToken = txtLyonessToken.Text
        c.NacinObracunaPlate = rgObracunPlate.EditValue
        c.BrojSatiDnevno = NullToNula(txtBrojRadnihSati.Text)
        c.FakturaText = CStr(rgFakturaTekst.EditValue)
        c.PredracunText = CStr(rgPredracunTekst.EditValue)
        c.FakturaFormula = txtFakturaFormula.Text
        c.KontoKupacBHFizicko = LookUpKupacFizickoBH.EditValue
        c.KontoKupacSTFizicko = LookUpKupacFizickoStr.EditValue
        c.KontoKupacBHPravno = LookUpKupacPravnoBH.EditValue
        c.KontoKupacSTPravno = LookUpKupacPravnoStr.EditValue
        c.KontoIzlazniPDV = LookUpIzlazniPDV.EditValue
        c.KontoDobavljacSTPravno = LookUpDobStr.EditValue
        c.KontoDobavljacBHPravno = LookUpDobBH.EditValue
        c.GenerickiPartnerMaloprodaje = txtGenerickiPartner.Text
        c.InicijalniDPO = NullToNula(txtInicDPO.Text)
        c.InicijalniDPOPred = NullToNula(txtInicDPOPred.Text)
        c.BankaPlate = txtBanka.Text
        c.RacunPlate = txtRacun.Text
        c.EMIKonta = txtEMIKonta.Text
        c.KontoKupcaPrelazni = LookUpKupacPrelazni.EditValue
        c.KontoDobavljacaPrelazni = LookUpDobavPrelazni.EditValue
        c.VisinaHeader = NullToNula(txtVisinaHeader.Text)
        c.VisinaFooter = NullToNula(txtVisinaFooter.Text)
        c.NalogSeMoraPrintati = ceNaloziSePrintaju.Checked
        c.DatumNaDokumentima = ceDatumNaDokumentima.Checked
        c.ZatvaranjeHronoloski = ceZatvaranjeHronoloski.Checked
        c.VrstaFirme = LookUpVrstaFirme.EditValue
        c.USistemuPDV = ceUSistemuPDV.Checked
        c.ImageExtenzija = imgExtenzije(cboImgExtenzije.SelectedIndex)
        c.GNabCijena = spinNC.Value
        c.GZCijene = spinCijena.Value
        c.GKolicina = spinKolicina.Value
        If GL_REAL > 0 Then
            c.UslugaPP = LookUpUslugaProstor.EditValue
            c.PPID_Kotlovnica = LookUpUslugaIR.EditValue
            c.UslugaRT = LookUpUslugaRezijskitroskovi.EditValue
            c.UslugaStruja = LookUpUslugaStruja.EditValue
            c.UslugaVoda = LookUpUslugaVoda.EditValue
            c.UslugaPlin = LookUpUslugaPlin.EditValue
            c.UslugaToplaVoda = LookUpUslugaToplaVoda.EditValue
            c.UslugaGrijanje = LookUpUslugaGrijanje.EditValue
            c.UslugaHladjenje = LookUpUslugaHladjenje.EditValue
            c.UslugaLozUlje = LookUpUslugaLozUlje.EditValue
            c.UslugaStrujaVC = ComboStrujaVrstaCijene.SelectedIndex
            c.UslugaVodaVC = ComboVodaVrstaCijene.SelectedIndex
            c.UslugaPlinVC = ComboPlinVrstaCijene.SelectedIndex
            c.UslugaToplaVodaVC = ComboToplaVodaVrstaCijene.SelectedIndex
            c.UslugaGrijanjeVC = ComboGrijanjeVrstaCijene.SelectedIndex
            c.UslugaHladjenjeVC = ComboHladjenjeVrstaCijene.SelectedIndex
        End If

        SetHourGlass(True)
        Dim ws As New CloudSifrarnici3.CloudSifrarnici3Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici3"))
        Dim poruka As String
        Try
            poruka = ws.Snimi_MojaFirma(gFirmaGUID, c)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            SetHourGlass(False)
            GlobalServiceMessage("MojaFirmaForm-Save", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        If Not String.IsNullOrWhiteSpace(poruka) Then
            WarningMessage(poruka)
            Exit Sub
        End If
        OsvjeziMojaFirma(gFirmaGUID)
        Sviraj("STAVKA")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the header and the footer picture, each on its own background thread
    ''' (classMojaFirmaImages), so either can come first; RefreshSlikaThreadEnd shows them.
    ''' </summary>
    Private Sub RefreshSlikaThreadStart()
        RefreshHeaderThread = UcitajSliku(PictureHeader, True)
        RefreshFooterThread = UcitajSliku(PictureFooter, False)
    End Sub

    Private Function UcitajSliku(ByVal slika As DevExpress.XtraEditors.PictureEdit, ByVal JeLiHeader As Boolean) As Threading.Thread
        slika.Properties.NullText = "Slika se učitava...Molimo sačekajte..."
        Dim nit As New Threading.Thread(AddressOf New classMojaFirmaImages(Me, JeLiHeader).RefreshSlika) With {.Name = If(JeLiHeader, "HeaderRefresh", "FooterRefresh"), .IsBackground = True}
        nit.Start()
        Return nit
    End Function

    ''' <summary>
    ''' The header or footer picture from classMojaFirmaImages, on the form's thread; an empty
    ''' stream leaves the picture as it is. Its thread is ended and its changed flag cleared.
    ''' </summary>
    Friend Sub RefreshSlikaThreadEnd(ByVal MyMessage As String, ByVal JeLiHeader As Boolean, ByVal ms As MemoryStream)
        Dim slika As DevExpress.XtraEditors.PictureEdit = If(JeLiHeader, PictureHeader, PictureFooter)
        If MyMessage <> "" Then
            MsgBox("ERROR: Load Slika:" & MyMessage)
        ElseIf ms IsNot Nothing AndAlso ms.Length > 0 Then
            slika.Image = Image.FromStream(ms)
        End If
        slika.Properties.NullText = LR(2073)
        Dim nit As Threading.Thread = If(JeLiHeader, RefreshHeaderThread, RefreshFooterThread)
        If nit.IsAlive Then nit.Abort()
        If JeLiHeader Then
            bSlikaHeaderPromjenjena = False
        Else
            bSlikaFooterPromjenjena = False
        End If
    End Sub

    Private Sub PictureHeader_ImageChanged(sender As Object, e As EventArgs) Handles PictureHeader.ImageChanged
        bSlikaHeaderPromjenjena = True
    End Sub

    Private Sub PictureFooter_ImageChanged(sender As Object, e As EventArgs) Handles PictureFooter.ImageChanged
        bSlikaFooterPromjenjena = True
    End Sub

    ''' <summary>A click on the header or footer picture (its hand cursor) picks the picture from a file.</summary>
    Private Sub Picture_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureHeader.MouseClick, PictureFooter.MouseClick
        If e.Button <> MouseButtons.Left Then Exit Sub
        Using ofd As New OpenFileDialog
            ofd.Filter = "Slike|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            If ofd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            CType(sender, DevExpress.XtraEditors.PictureEdit).Image = Image.FromFile(ofd.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' The caption's "click to save": a changed header or footer picture is sent in the firm's image
    ''' format (classMojaFirmaImages.SaveImage), an emptied one is deleted, as the article pictures are.
    ''' </summary>
    Private Sub SnimiSliku(ByVal JeLiHeader As Boolean)
        If Not If(JeLiHeader, bSlikaHeaderPromjenjena, bSlikaFooterPromjenjena) Then Exit Sub
        Dim slika As Image = If(JeLiHeader, PictureHeader, PictureFooter).Image
        If slika Is Nothing Then
            classMojaFirmaImages.DeleteImage(JeLiHeader)
        Else
            Using ms As New MemoryStream
                slika.Save(ms, If(GetFirma.ImageExtenzija = ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg, System.Drawing.Imaging.ImageFormat.Png))
                classMojaFirmaImages.SaveImage(JeLiHeader, ms.ToArray())
            End Using
        End If
        If JeLiHeader Then
            bSlikaHeaderPromjenjena = False
        Else
            bSlikaFooterPromjenjena = False
        End If
    End Sub

    Private Sub imgHeader_Click(sender As Object, e As EventArgs) Handles imgHeader.Click
        SnimiSliku(True)
    End Sub

    Private Sub imgFooter_Click(sender As Object, e As EventArgs) Handles imgFooter.Click
        SnimiSliku(False)
    End Sub

    ''' <summary>The Manager button opens the admin manager, as the main window's Osnovni - Admin Manager does.</summary>
    Private Sub bntManager_Click(sender As Object, e As EventArgs) Handles bntManager.Click
        Dim f As New AdminManagerForm
        f.MdiParent = Me.MdiParent
        f.Show()
    End Sub

End Class
