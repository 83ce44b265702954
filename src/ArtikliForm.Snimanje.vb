' Saves a product from the editing form. Snimi validates the fields and checks the code and
' catalogue number against the product cache. It then writes up to three resized copies of the
' picture, fills a cache row and passes it to classArtikal.Snimi on a background thread. While
' that thread runs, the form copies the same values into its grid table, links a new product to
' each active warehouse, and then either reports back to the price list through a callback or
' stores the values for copy and paste. The lost-focus handlers turn typed account and partner
' codes into names, opening a lookup form with a callback when nothing matches, and
' bSlikaPromjenjena, set by the image-changed handler and read by Snimi, decides whether pictures
' are written or deleted.
Imports System.IO
Imports System.Data.OleDb
Imports System.Threading
Imports LineWin.modPomocneFunkcije
Imports System.Web

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data

Partial Public Class ArtikliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' AutoSnimanje marks a save that was not started by the user, and it only changes how the
    ''' picture flag is set further down. Every validation exit, including the picture-width check,
    ''' returns before any picture, row or thread is written; only the duplicate-code path may
    ''' change txtSifra on the way out.
    ''' </summary>
    Private Sub Snimi(ByVal AutoSnimanje As Boolean)

        Dim oRow As DataRow
        Dim mKey As Object
        Dim objWin As classArtikal
        Dim Slika() As Byte
        Dim SlikaIcon() As Byte
        Dim SlikaIconSmall() As Byte
        ' The first stream takes the large picture and is closed after its bytes are copied out,
        ' so a new stream is created for each smaller size.
        Dim memStream As New MemoryStream()
        ' Collects the IDs of the warehouses a new product is linked to, joined with "|", for the
        ' copy buffer.
        Dim strNizSkladista As String = ""
        Dim Poruka As String = ""
        Dim ctl As Control = Nothing

        ' Validation gathers every problem into one message instead of stopping at the first. The
        ' header text is added once, by whichever check fails first, and ctl keeps that first
        ' failing control so focus goes there. Example: with an empty code and an empty name the
        ' message has the header and two lines, and focus lands on txtSifra.
        If txtSifra.Text = "" Then
            Poruka = LR(176) & vbCrLf   '- Niste unijeli obavezan podatak: 
            Poruka += " - " & lblSifra.Text & vbCrLf
            ctl = txtSifra
        Else
            ' Trimming here means the later checks, the cache lookups and the saved key all use
            ' the code without surrounding spaces.
            txtSifra.Text = txtSifra.Text.Trim
        End If

        ' An empty code gives -1 here, so this line is added only for a non-empty code containing
        ' one of the listed characters. The test runs on the lower-cased code, and the whole list
        ' is shown in the message.
        If txtSifra.Text.ToLower.IndexOfAny(DisallowedUrlChars) >= 0 Then
            If Poruka = "" Then
                Poruka = LR(176) & vbCrLf   '- Niste unijeli obavezan podatak: 
                ctl = txtSifra
            End If
            Poruka += " - " & lblSifra.Text & " - " & LR(428) & ": " & String.Join(", ", DisallowedUrlChars) & vbCrLf
        End If


        If txtNaziv.Text = "" Then
            If Poruka = "" Then
                Poruka = LR(176) & vbCrLf   '- Niste unijeli obavezan podatak: 
                ctl = txtNaziv
            End If
            Poruka += " - " & lblNaziv.Text & vbCrLf
        End If

        ' Group and tariff count as missing only when the lookup's EditValue is Nothing.
        mKey = LookUpGrupa.EditValue
        If mKey Is Nothing Then
            If Poruka = "" Then
                Poruka = LR(176) & vbCrLf   '- Niste unijeli obavezan podatak: 
                ctl = LookUpGrupa
            End If
            Poruka += " - " & lblGrupa.Text & vbCrLf
        End If

        mKey = Nothing
        mKey = LookUpTarifa.EditValue
        If mKey Is Nothing Then
            If Poruka = "" Then
                Poruka = LR(176) & vbCrLf   '- Niste unijeli obavezan podatak: 
                ctl = LookUpTarifa
            End If
            Poruka += " - " & lblTarifa.Text & vbCrLf
        End If

        ' The revenue account is required only for the kind value 347, which the code marks as
        ' services. The same value decides later whether the account is stored or cleared.
        If RGVrsta.EditValue = 347 Then    '- Usluge
            If txtKontoPrihoda.Text = "" Then
                If Poruka = "" Then
                    Poruka = LR(176) & vbCrLf   '- Niste unijeli obavezan podatak: 
                    ctl = txtKontoPrihoda
                End If
                Poruka += " - " & lblKontoPrihoda.Text & vbCrLf
            End If
        End If

        ' ctl cannot be Nothing here, because each check that starts the message also sets ctl.
        If Poruka <> "" Then
            WarningMessage(Poruka + vbCrLf + LR(352))
            ctl.Focus()
            Return
        End If

        ' Only a registration date still at the default date value is replaced with today's date,
        ' so existing products keep their original date.
        If myDatumPrijave = #12:00:00 AM# Then
            myDatumPrijave = FormatDateTime(Now, DateFormat.ShortDate)
        End If

        Poruka = ""

        If isNew = True Then
            ' Duplicate codes are checked against the cache only, and only for new products. Both
            ' paths return without saving. With the Beldelia licence the next free code is filled
            ' in and the user must save again.
            If classArtikal.cacheArtikli.Rows.Contains(txtSifra.Text) Then
                WarningMessage(LR(173))
                If ImaBeldeliaLicencu() Then
                    txtSifra.Text = classArtikal.DajSljedeciBroj()
                    Exit Sub
                End If
                Exit Sub
            End If
        End If

        ' Unless either of the two licences is present, the catalogue number must not belong to
        ' another product. Excluding the product's own code lets an existing product be saved
        ' again without matching itself. Single quotes are doubled for the DataTable filter
        ' syntax, so O'R becomes 'O''R', and the warning names the first conflicting code.
        If Not ImaLicencuCyteRen() AndAlso Not ImaLicencuJaldaVan() AndAlso Not String.IsNullOrEmpty(txtKatBr.Text) Then
            Dim rowsKatBr = classArtikal.cacheArtikli.Select("ART_SIFRA<>'" & txtSifra.Text.Replace("'", "''") & "' AND ART_KATBR='" & txtKatBr.Text.Replace("'", "''") & "'")
            If rowsKatBr.Length > 0 Then
                WarningMessage(LR(2888) + " " & rowsKatBr(0)("ART_SIFRA"))
                Exit Sub
            End If
        End If

        SlikaIcon = Nothing
        Dim visina As Double
        Dim myBMP As Bitmap
        Dim imgDest As Image = Nothing

        ' ovo je moguce samo na auto-snimanju , jer se desava u trenutku kad prelazimo sa slike, snimamo pa opet 
        ' dobijamo poruku da se slika promjenila
        If AutoSnimanje Then
            ' On an automatic save the flag follows the picture box alone: any picture present is
            ' written again, and an empty box never leads to deletion.
            bSlikaPromjenjena = True
            If imgArtikal.Image Is Nothing Then
                bSlikaPromjenjena = False
            End If
        End If

        ' Three copies are made from the same source picture: a large one at most 300 pixels wide,
        ' an icon 100 wide and a small one 50 wide, each keeping the aspect ratio. Pictures
        ' narrower than 100 pixels are refused before anything is stored.
        If imgArtikal.Image IsNot Nothing And bSlikaPromjenjena = True Then

            If imgArtikal.Image.Width < 100 Then
                WarningMessage(LR(184))
                Exit Sub
            ElseIf imgArtikal.Image.Width > 300 Then
                ' visina is the shrink factor. Example: a 600x400 picture gives 600 / 300 = 2 and
                ' a 300x200 bitmap.
                visina = imgArtikal.Image.Width / 300
                myBMP = New Bitmap(CInt(imgArtikal.Image.Width / visina), CInt(imgArtikal.Image.Height / visina))
                Using g As Graphics = Graphics.FromImage(myBMP)
                    g.DrawImage(imgArtikal.Image, 0, 0, myBMP.Width, myBMP.Height)
                End Using

                imgDest = myBMP
                ' The stored format follows the company's picture extension: JPEG only for exactly
                ' ".jpg", PNG for any other value.
                If GetFirma.ImageExtenzija = ".jpg" Then
                    imgDest.Save(memStream, Imaging.ImageFormat.Jpeg)
                Else
                    imgDest.Save(memStream, Imaging.ImageFormat.Png)
                End If

                Slika = memStream.ToArray
                memStream.Close()
                memStream.Dispose()
                myBMP.Dispose()
            Else
                ' Widths from 100 to 300 keep their original size with a factor of 1, but the
                ' picture is still redrawn into a new bitmap and encoded in the company format.
                visina = 1
                myBMP = New Bitmap(CInt(imgArtikal.Image.Width / visina), CInt(imgArtikal.Image.Height / visina))
                Using g As Graphics = Graphics.FromImage(myBMP)
                    g.DrawImage(imgArtikal.Image, 0, 0, myBMP.Width, myBMP.Height)
                End Using

                imgDest = myBMP
                If GetFirma.ImageExtenzija = ".jpg" Then
                    imgDest.Save(memStream, Imaging.ImageFormat.Jpeg)
                Else
                    imgDest.Save(memStream, Imaging.ImageFormat.Png)
                End If

                Slika = memStream.ToArray
                memStream.Close()
                memStream.Dispose()
                myBMP.Dispose()
            End If

            memStream = New MemoryStream()
            ' A factor of width / 100 scales the icon to 100 pixels wide. The 600x400 example
            ' gives factor 6 and 100x67, because CInt rounds 66.67.
            visina = imgArtikal.Image.Width / 100
            myBMP = New Bitmap(CInt(imgArtikal.Image.Width / visina), CInt(imgArtikal.Image.Height / visina))
            Using g As Graphics = Graphics.FromImage(myBMP)
                g.DrawImage(imgArtikal.Image, 0, 0, myBMP.Width, myBMP.Height)
            End Using

            imgDest = myBMP
            If GetFirma.ImageExtenzija = ".jpg" Then
                imgDest.Save(memStream, Imaging.ImageFormat.Jpeg)
            Else
                imgDest.Save(memStream, Imaging.ImageFormat.Png)
            End If

            SlikaIcon = memStream.ToArray
            memStream.Close()
            memStream.Dispose()
            myBMP.Dispose()

            memStream = New MemoryStream()
            ' The same scaling to 50 pixels wide: 600x400 gives factor 12 and a 50x33 bitmap.
            visina = imgArtikal.Image.Width / 50
            myBMP = New Bitmap(CInt(imgArtikal.Image.Width / visina), CInt(imgArtikal.Image.Height / visina))
            Using g As Graphics = Graphics.FromImage(myBMP)
                g.DrawImage(imgArtikal.Image, 0, 0, myBMP.Width, myBMP.Height)
            End Using

            imgDest = myBMP
            If GetFirma.ImageExtenzija = ".jpg" Then
                imgDest.Save(memStream, Imaging.ImageFormat.Jpeg)
            Else
                imgDest.Save(memStream, Imaging.ImageFormat.Png)
            End If

            SlikaIconSmall = memStream.ToArray
            memStream.Close()
            memStream.Dispose()
            myBMP.Dispose()

            ' Each size is stored under the product code with its own suffix: "_Large" for the
            ' large copy, none for the icon and "_TS" for the small one.
            classArtikal.SaveImage(txtSifra.Text & "_Large", Slika)
            classArtikal.SaveImage(txtSifra.Text, SlikaIcon)
            classArtikal.SaveImage(txtSifra.Text & "_TS", SlikaIconSmall)

        Else
            ' Reached when the box is empty or the flag is not set. Stored pictures are deleted
            ' only when the flag is set, which here means the box was emptied.
            If bSlikaPromjenjena = True Then
                classArtikal.DeleteImage(txtSifra.Text.Trim)
            End If
        End If

        ' A new product gets a detached row from the cache table, which is passed to the save
        ' thread without being added here. An existing product's row is found by its code, and
        ' AcceptChanges clears any pending changes before the new values are written.
        If isNew Then
            oRow = classArtikal.cacheArtikli.NewRow
        Else
            oRow = classArtikal.cacheArtikli.Rows.Find(txtSifra.Text)
            oRow.AcceptChanges()
        End If

        oRow("ART_SIFRA") = txtSifra.Text.Trim
        ' Double quotes are removed from the name before storing, and all spaces are removed from
        ' the instructions further down.
        oRow("ART_NAZIV") = txtNaziv.Text.Trim.Replace("""", "")
        oRow("ART_NAZIV2") = txtNaziv2.Text
        oRow("ART_KATBR") = txtKatBr.Text.Trim
        oRow("ART_JM") = txtJM.Text
        oRow("ART_VRSTA") = RGVrsta.EditValue
        ' The kind's display name is the localized text whose resource number is the kind value
        ' itself.
        oRow("ART_VRSTANAZIV") = LR(RGVrsta.EditValue)


        oRow("ART_GRUPA") = LookUpGrupa.EditValue
        mKey = LookUpGrupa.GetColumnValue("AGP_NAZIV")
        oRow("AGP_NAZIV") = CType(mKey, String)

        oRow("ART_TARIFA") = LookUpTarifa.EditValue

        oRow("ART_MASA") = ceMasaNeto.Text

        oRow("ART_MASABRUTO") = ceMasaBruto.Text
        oRow("ART_ZAPREMINA") = ceZapremina.Text
        oRow("ART_KALOPOSTO") = ceKalo.Text
        oRow("ART_GARANCIJA") = txtGarancija.Text
        oRow("ART_PROIZVID") = txtProizvodjac.Text
        oRow("Proizvodjac") = lbnProizvodjac.Text

        oRow("ART_UVOZNIK") = txtUvoznik.Text
        oRow("Uvoznik") = lbnUvoznik.Text

        If RGVrsta.EditValue = 347 Then ' usluga-konto prihoda
            oRow("ART_USLUGEPRIHOD") = txtKontoPrihoda.Text
        Else
            oRow("ART_USLUGEPRIHOD") = String.Empty
        End If

        ' The country of origin is stored as the lookup key plus the text of its DM column. With
        ' nothing selected the key becomes DBNull and the name empty.
        If Not LookUpDrzavaPorijekla.EditValue Is Nothing Then
            oRow("ART_ZEMLJAPORIJEKLA") = LookUpDrzavaPorijekla.EditValue
            Dim obj = LookUpDrzavaPorijekla.GetColumnValue("DM")
            If Not obj Is Nothing Then
                oRow("DrzavaPorijekla") = CType(obj, String)
            Else
                oRow("DrzavaPorijekla") = String.Empty
            End If
        Else
            oRow("ART_ZEMLJAPORIJEKLA") = DBNull.Value
            oRow("DrzavaPorijekla") = String.Empty
        End If

        oRow("ART_TROSARINA") = ceTrosarina.Text
        oRow("ART_PAKOVANJE") = txtPakovanje.Text
        oRow("ART_DANITRAJANJA") = txtDaniTrajanja.Text
        oRow("ART_DATUMPRIJAVE") = myDatumPrijave
        ' The PLU field is always reset to 0 on save.
        oRow("ART_POS_PLUKase") = 0
        oRow("ART_Aktivno") = ceAktivno.Checked
        oRow("ART_KAPACITETAMB") = ceAmbalazaKapacitet.EditValue
        oRow("ART_CIJENAAMB") = ceAmbalazaCijena.EditValue

        ' The two service indexes are stored only when GL_REAL is positive; otherwise both are 0.
        If GL_REAL > 0 Then
            oRow("ART_GRUPAUSLUGEREAL") = ComboGrupaUsluge.SelectedIndex
            oRow("ART_VRSTAUSLUGEREAL") = ComboVrstaUslugeReal.SelectedIndex
        Else
            oRow("ART_GRUPAUSLUGEREAL") = 0
            oRow("ART_VRSTAUSLUGEREAL") = 0
        End If


        oRow("ART_HTMLOPIS") = txtHTMLOPIS.EditValue
        oRow("ART_INSTRUKCIJE") = txtInstrukcije.Text.Trim.Replace(" ", "")

        oRow("ART_ZAMJENSKI") = mruZamjenski.Text
        oRow("ART_MARKA") = MRUMarka.Text
        oRow("ART_RANG") = MRURang.Text
        oRow("ART_BREND") = mruBrend.Text
        oRow("ART_ORGBROJ") = txtOrigBroj.Text
        oRow("ART_CARINSKATARIFA") = txtCarinskaTarifa.Text.Trim()

        oRow("CarinskaTarifa") = lbnCarinskaTarifa.Text
        oRow("ART_FZO") = txtFZO.Text.Trim()
        oRow("ART_TEKDOK") = txtTekDok.Text.Trim()

        mKey = LookUpGrupa.GetColumnValue("AGP_LYONESS")
        oRow("AGP_LYONESS") = CType(mKey, Int16)

        ' The cache row is saved on a background thread so the form is not blocked. The lambda
        ' captures oRow and objWin, and the form goes on filling DTArt and the warehouse rows
        ' while that save runs. As a background thread it does not keep the process alive on exit.
        ' The third constructor argument is True unless the form was opened from the price list.
        objWin = New classArtikal(Me, Me.Name, Not PozvanIzCjenovnika)
        snimiThread = New Thread(Sub() objWin.Snimi(oRow))
        snimiThread.Name = "SnimiArtikal"
        snimiThread.IsBackground = True
        snimiThread.Start()


        ' When the form was not opened from the price list, its own grid table DTArt gets the same
        ' values so the list shows the change at once.
        If Not PozvanIzCjenovnika Then

            Dim oDataRow As DataRow
            If isNew Then
                oDataRow = DTArt.NewRow
            Else
                oDataRow = DTArt.Rows.Find(txtSifra.Text)
                oDataRow.AcceptChanges()
            End If

            oDataRow("ART_SIFRA") = txtSifra.Text.Trim
            oDataRow("ART_NAZIV") = txtNaziv.Text
            oDataRow("ART_NAZIV2") = txtNaziv2.Text
            oDataRow("ART_KATBR") = txtKatBr.Text.Trim
            oDataRow("ART_JM") = txtJM.Text
            oDataRow("ART_VRSTA") = RGVrsta.EditValue
            oDataRow("ART_VRSTANAZIV") = LR(RGVrsta.EditValue)


            oDataRow("ART_GRUPA") = LookUpGrupa.EditValue
            mKey = LookUpGrupa.GetColumnValue("AGP_NAZIV")
            oDataRow("AGP_NAZIV") = CType(mKey, String)

            oDataRow("ART_TARIFA") = LookUpTarifa.EditValue

            oDataRow("ART_MASA") = ceMasaNeto.Text

            oDataRow("ART_MASABRUTO") = ceMasaBruto.Text
            oDataRow("ART_ZAPREMINA") = ceZapremina.Text
            oDataRow("ART_KALOPOSTO") = ceKalo.Text
            oDataRow("ART_GARANCIJA") = txtGarancija.Text
            oDataRow("ART_PROIZVID") = txtProizvodjac.Text
            oDataRow("Proizvodjac") = lbnProizvodjac.Text

            oDataRow("ART_UVOZNIK") = txtUvoznik.Text
            oDataRow("Uvoznik") = lbnUvoznik.Text

            If RGVrsta.EditValue = 347 Then ' usluga-konto prihoda
                oDataRow("ART_USLUGEPRIHOD") = txtKontoPrihoda.Text
            Else
                oDataRow("ART_USLUGEPRIHOD") = String.Empty
            End If

            If Not LookUpDrzavaPorijekla.EditValue Is Nothing Then
                oDataRow("ART_ZEMLJAPORIJEKLA") = LookUpDrzavaPorijekla.EditValue
                Dim obj = LookUpDrzavaPorijekla.GetColumnValue("DM")
                If Not obj Is Nothing Then
                    oDataRow("DrzavaPorijekla") = CType(obj, String)
                Else
                    oDataRow("DrzavaPorijekla") = String.Empty
                End If
            Else
                oDataRow("ART_ZEMLJAPORIJEKLA") = DBNull.Value
                oDataRow("DrzavaPorijekla") = String.Empty
            End If

            oDataRow("ART_TROSARINA") = ceTrosarina.Text
            oDataRow("ART_PAKOVANJE") = txtPakovanje.Text
            oDataRow("ART_DANITRAJANJA") = txtDaniTrajanja.Text
            oDataRow("ART_DATUMPRIJAVE") = myDatumPrijave
            oDataRow("ART_POS_PLUKase") = 0
            oDataRow("ART_Aktivno") = ceAktivno.Checked
            oDataRow("ART_KAPACITETAMB") = ceAmbalazaKapacitet.EditValue
            oDataRow("ART_CIJENAAMB") = ceAmbalazaCijena.EditValue

            If GL_REAL > 0 Then
                oDataRow("ART_GRUPAUSLUGEREAL") = ComboGrupaUsluge.SelectedIndex
                oDataRow("ART_VRSTAUSLUGEREAL") = ComboVrstaUslugeReal.SelectedIndex
            Else
                oDataRow("ART_GRUPAUSLUGEREAL") = 0
                oDataRow("ART_VRSTAUSLUGEREAL") = 0
            End If


            oDataRow("ART_HTMLOPIS") = txtHTMLOPIS.EditValue
            oDataRow("ART_INSTRUKCIJE") = txtInstrukcije.Text.Trim.Replace(" ", "")

            oDataRow("ART_ZAMJENSKI") = mruZamjenski.Text
            oDataRow("ART_MARKA") = MRUMarka.Text
            oDataRow("ART_RANG") = MRURang.Text
            oDataRow("ART_BREND") = mruBrend.Text
            oDataRow("ART_ORGBROJ") = txtOrigBroj.Text
            oDataRow("ART_CARINSKATARIFA") = txtCarinskaTarifa.Text.Trim()

            oDataRow("CarinskaTarifa") = lbnCarinskaTarifa.Text
            oDataRow("ART_FZO") = txtFZO.Text.Trim()
            oDataRow("ART_TEKDOK") = txtTekDok.Text.Trim()


            ' New rows are added to DTArt. An existing row only has its edits accepted, so the
            ' table is left with no pending changes.
            If isNew Then
                DTArt.Rows.Add(oDataRow)
            Else
                oDataRow.AcceptChanges()
            End If

        End If

        ' Finds the new product's grid row by its code. myRowIndex is used at the end to select
        ' and focus that row.
        If isNew Then myRowIndex = GView.LocateByValue(0, colART_SIFRA, txtSifra.Text)

        If isNew Then
            '----------------------------------------------------------------------------------------------------------------
            With CType(GCSklad.FocusedView, ColumnView)
                ' For a new product, each warehouse row marked active in the focused view gets a
                ' price cache row and a link through DodajArtikalNaSkladiste. Example: active
                ' warehouses 1, 4 and 7 give strNizSkladista "1|4|7".
                Dim zadnjiRed As Integer = .RowCount - 1
                For I = 0 To zadnjiRed

                    If .GetRowCellValue(I, "SKL_AKTIVNO") Then

                        Dim rowSklad As DataRow
                        rowSklad = classCjenovnik.cacheSkladCijene.NewRow()
                        rowSklad("SKC_SKLADISTE") = .GetRowCellValue(I, "SKL_ID").ToString
                        rowSklad("SKC_SIFRA") = txtSifra.Text.Trim
                        ' The warehouse kind is read as text and converted to Short, both here and
                        ' for the link call below.
                        rowSklad("SKC_VS") = CShort(.GetRowCellValue(I, "SKL_VRSTA_SKLADISTA").ToString)
                        rowSklad("SKC_OPIS") = String.Empty
                        rowSklad("ART_KATBR") = txtKatBr.Text
                        rowSklad("ART_NAZIV") = txtNaziv.Text
                        rowSklad("ART_JM") = txtJM.Text

                        rowSklad("TAR_BROJ") = LookUpTarifa.EditValue
                        Dim t As Object = LookUpTarifa.GetColumnValue("TAR_POSTO")
                        rowSklad("TAR_POSTO") = CType(t, Decimal)

                        rowSklad("SKL_VRSTA_SKLADISTA") = CShort(.GetRowCellValue(I, "SKL_VRSTA_SKLADISTA").ToString)
                        Dim obj = LookUpGrupa.GetColumnValue("DM")
                        rowSklad("Grupa") = CType(obj, String)

                        rowSklad("Proizvodjac") = lbnProizvodjac.Text
                        rowSklad("Uvoznik") = lbnUvoznik.Text
                        If Not LookUpDrzavaPorijekla.EditValue Is Nothing Then
                            obj = LookUpDrzavaPorijekla.GetColumnValue("DM")
                            rowSklad("ZemljaPorijekla") = CType(obj, String)
                        Else
                            rowSklad("ZemljaPorijekla") = String.Empty
                        End If

                        rowSklad("ART_VRSTA") = RGVrsta.EditValue

                        rowSklad("ART_PAKOVANJE") = txtPakovanje.Text
                        rowSklad("ART_MARKA") = MRUMarka.Text
                        rowSklad("ART_RANG") = MRURang.Text
                        rowSklad("ART_ZAMJENSKI") = mruZamjenski.Text
                        rowSklad("ART_CARINSKATARIFA") = txtCarinskaTarifa.Text.Trim()

                        classCjenovnik.cacheSkladCijene.Rows.Add(rowSklad)
                        ' Accepting after each add leaves the price cache with no pending changes.
                        classCjenovnik.cacheSkladCijene.AcceptChanges()

                        classArtikal.DodajArtikalNaSkladiste(txtSifra.Text, .GetRowCellValue(I, "SKL_ID").ToString, CShort(.GetRowCellValue(I, "SKL_VRSTA_SKLADISTA").ToString))
                        If strNizSkladista = "" Then
                            strNizSkladista = .GetRowCellValue(I, "SKL_ID").ToString
                        Else
                            strNizSkladista += "|" & .GetRowCellValue(I, "SKL_ID").ToString
                        End If
                    End If
                Next
            End With
            '----------------------------------------------------------------------------------------------------------------
        End If

        cArtikal.Dispose()

        ' The price list status is refreshed only for an existing product whose active flag
        ' differs from the value kept in _OldAktivno.
        If Not isNew AndAlso _OldAktivno <> ceAktivno.Checked Then
            Dim cjen As classCjenovnik = New classCjenovnik
            cjen.OsvjeziStatusAktivno(ceAktivno.Checked, 0, txtSifra.Text)
            cjen.Dispose()

        End If

        ' When opened from the price list, the callback receives the saved values, with the name
        ' passed twice and an empty last argument, and DialogResult OK ends the dialog. Without a
        ' callback nothing more happens in this branch.
        If PozvanIzCjenovnika Then
            If _SetCjenovnikCallBack IsNot Nothing Then
                _SetCjenovnikCallBack.Invoke(txtSifra.Text, txtKatBr.Text, txtNaziv.Text, txtJM.Text, CType(RGVrsta.EditValue, Int16), txtNaziv.Text, "")
                Me.DialogResult = DialogResult.OK
                Return
            End If
        Else

            '------ Copy paste
            Dim oCopy As CopyArtikla
            ' A new Hashtable holds only this product, under key 0, and replaces any earlier copy.
            CopyHash = New Hashtable
            oCopy = New CopyArtikla
            oCopy.Naziv = txtNaziv.Text
            oCopy.Opis = txtNaziv2.Text
            ' An empty HTML description is stored as a single space.
            If txtHTMLOPIS.EditValue Is Nothing Then
                oCopy.HTMLOpis = " "
            Else
                oCopy.HTMLOpis = CType(txtHTMLOPIS.EditValue, String)
            End If
            oCopy.Kataloski = txtKatBr.Text
            oCopy.JM = txtJM.Text
            oCopy.Tarifa = CType(LookUpTarifa.EditValue, String)
            oCopy.Grupa = CType(LookUpGrupa.EditValue, String)
            oCopy.Proizvodjac = txtProizvodjac.Text
            oCopy.Uvoznik = txtUvoznik.Text
            oCopy.Garancija = txtGarancija.Text
            oCopy.ZemljaPorijekla = CType(LookUpDrzavaPorijekla.EditValue, Integer)
            ' Masses and excise are kept with five decimals, while volume and shrinkage are kept
            ' with three.
            oCopy.MasaNeto = FormatNumber(ceMasaNeto.Text, 5)
            oCopy.MasaBruto = FormatNumber(ceMasaBruto.Text, 5)
            oCopy.Zapremina = FormatNumber(ceZapremina.Text, 3)
            oCopy.Trosarina = FormatNumber(ceTrosarina.Text, 5)
            oCopy.Kalo = FormatNumber(ceKalo.Text, 3)
            oCopy.Pakovanje = CType(txtPakovanje.Text, Decimal)
            oCopy.Tip = CType(RGVrsta.EditValue, Int16)
            oCopy.KontoPrihoda = txtKontoPrihoda.Text
            oCopy.DaniTrajanja = CType(txtDaniTrajanja.Text, Integer)
            oCopy.nizkonta = strNizSkladista
            oCopy.ambalazaCijena = CType(ceAmbalazaCijena.EditValue, Decimal)
            oCopy.ambalazaKapacitet = CType(ceAmbalazaKapacitet.EditValue, Decimal)
            oCopy.Instrukcije = txtInstrukcije.Text
            oCopy.Zamjenski = mruZamjenski.Text
            oCopy.Marka = MRUMarka.Text
            oCopy.Rang = MRURang.Text
            oCopy.Brend = mruBrend.Text
            oCopy.OrigBroj = txtOrigBroj.Text
            oCopy.CarinskaTarifa = txtCarinskaTarifa.Text
            CopyHash.Add(0, oCopy)

            ' The saved product's grid row is selected and focused, and the form is unlocked with
            ' its buttons refreshed.
            GView.SelectRow(myRowIndex)
            GView.FocusedRowHandle = myRowIndex
            Sviraj("STAVKA")

            LockBasicWindow(False)
            ButtonsEnabled()
        End If

    End Sub

    ''' <summary>
    ''' Selecting all text on focus lets typing replace the value. sender is typed as Object, so
    ''' SelectAll is resolved at run time on whichever control raised the event.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles MRUMarka.GotFocus, MRURang.GotFocus, ceAmbalazaCijena.GotFocus, ceAmbalazaKapacitet.GotFocus,
            ceKalo.GotFocus, ceMasaBruto.GotFocus, ceMasaNeto.GotFocus, ceZapremina.GotFocus, mruBrend.GotFocus,
            mruZamjenski.GotFocus, txtCarinskaTarifa.GotFocus, txtFZO.GotFocus, txtGarancija.GotFocus, txtJM.GotFocus,
            txtKatBr.GotFocus, txtKontoPrihoda.GotFocus, txtNaziv2.GotFocus, txtOrigBroj.GotFocus, txtPakovanje.GotFocus,
            txtProizvodjac.GotFocus, txtSifra.GotFocus, txtTekDok.GotFocus, txtUvoznik.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub imgArtikal_ImageChanged(sender As Object, e As EventArgs) Handles imgArtikal.ImageChanged
        ' The picture is saved only when this flag is set.
        bSlikaPromjenjena = True
    End Sub

    ''' <summary>
    ''' Turns the typed revenue account into its name. If classKonta returns an empty name,
    ''' KontniPlanForm opens with the text. It searches by name when the text starts with "-" and by
    ''' code otherwise. A choice arrives through KontoCallback, and cancelling clears both the code
    ''' and the label. An empty box only clears the label.
    ''' </summary>
    Private Sub txtKontoPrihoda_LostFocus(sender As Object, e As EventArgs) Handles txtKontoPrihoda.LostFocus
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            cKonto = New classKonta(txt.Text)
            ' An empty name means the account was not found, so the chart of accounts opens with the typed text.
            If cKonto.NazivKonta <> "" Then
                lbnKontoPrihoda.Text = cKonto.NazivKonta
            Else
                Dim f As New KontniPlanForm()
                f.SetKontaCallBack = AddressOf KontoCallback
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                f.PosiljalacVrijednost = txt.Text
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    lbnKontoPrihoda.Text = ""
                End If
                f.Close()
            End If
            cKonto.Dispose()
        Else
            lbnKontoPrihoda.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Writes the account code and name chosen in the chart of accounts; the other two arguments
    ''' are not used.
    ''' </summary>
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        txtKontoPrihoda.Text = konto
        lbnKontoPrihoda.Text = naziv
    End Sub

    ''' <summary>
    ''' Looks up the manufacturer in the same way through classPartneri and PartneriForm. The search
    ''' mode is set to name only for text starting with "-"; otherwise the form keeps its own
    ''' default. Cancelling clears both the code and the label.
    ''' </summary>
    Private Sub txtProizvodjac_LostFocus(sender As Object, e As EventArgs) Handles txtProizvodjac.LostFocus
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            Me.lbnProizvodjac.Text = ""
        Else
            Me.cPartner = New classPartneri(txt.Text)
            If Me.cPartner.Naziv <> "" Then
                Me.lbnProizvodjac.Text = Me.cPartner.Naziv
            Else
                Dim fPar As New PartneriForm(1)
                If txt.Text.StartsWith("-") Then
                    fPar.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf ProizvodjacCallback)
                fPar.PosiljalacVrijednost = txt.Text
                If fPar.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    Me.lbnProizvodjac.Text = ""
                End If
                fPar.Close()
            End If
            Me.cPartner.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Writes the partner chosen in PartneriForm into the manufacturer code and label.
    ''' </summary>
    Private Sub ProizvodjacCallback(ByVal sifra As String, ByVal Naziv As String)
        txtProizvodjac.Text = sifra
        lbnProizvodjac.Text = Naziv
    End Sub

    ''' <summary>
    ''' Uses the same lookup as the manufacturer handler but fills the importer fields through
    ''' UvoznikCallback.
    ''' </summary>
    Private Sub txtUvoznik_LostFocus(sender As Object, e As EventArgs) Handles txtUvoznik.LostFocus
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            Me.lbnUvoznik.Text = ""
        Else
            Me.cPartner = New classPartneri(txt.Text)
            If Me.cPartner.Naziv <> "" Then
                Me.lbnUvoznik.Text = Me.cPartner.Naziv
            Else
                Dim fPar As New PartneriForm(1)
                If txt.Text.StartsWith("-") Then
                    fPar.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf UvoznikCallback)
                fPar.PosiljalacVrijednost = txt.Text
                If fPar.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    Me.lbnUvoznik.Text = ""
                End If
                fPar.Close()
            End If
            Me.cPartner.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Writes the partner chosen in PartneriForm into the importer code and label.
    ''' </summary>
    Private Sub UvoznikCallback(ByVal sifra As String, ByVal Naziv As String)
        txtUvoznik.Text = sifra
        lbnUvoznik.Text = Naziv
    End Sub
End Class
