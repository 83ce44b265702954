' Handles the barcode button on the article form. For an article that has not been saved yet, it
' first validates and saves the article, and only then opens the barcode dialog. The save path
' runs in this order: it checks required fields and duplicate codes, and resizes a changed picture
' into three stored sizes. It then fills a cache row that a background thread passes to
' classArtikal.Snimi, and mirrors the values into the form's DTArt table unless the form came from
' the price list. Finally it registers the article in each active warehouse's price cache.
' Clearing isNew at the end makes later clicks go straight to the dialog.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports DevExpress.Data.Filtering
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraSplashScreen
Imports ICSharpCode.SharpZipLib.Zip
Imports DevExpress.XtraGrid

Partial Public Class ArtikliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The save runs only while isNew is True. Every failed check shows a warning and leaves the
    ''' method before anything is written. So the barcode dialog opens only after a successful save,
    ''' or when isNew was already False.
    ''' </summary>
    Private Sub btnBarKodovi_Click(sender As Object, e As EventArgs) Handles btnBarkodovi.Click
        ' Moving focus to the tariff lookup takes it away from whichever editor the user was
        ' typing in, so that editor can post its pending value before the fields below are read.
        LookUpTarifa.Focus()
        LookUpTarifa.Select()
        Dim slikaIzmijenjena As Boolean = False
        If isNew = True Then
            Dim drArtikal As DataRow
            Dim cArt As classArtikal
            Dim Stream As MemoryStream = New MemoryStream
            Dim nizkonta As String = ""
            Dim poruka As String = ""
            Dim control As Control = Nothing
            ' Each check below adds a " - label" line to poruka. Only the first failing check
            ' writes the heading and chooses the control to focus. Example: an empty code and an
            ' empty name give the heading, then the code label line, then the name label line,
            ' with focus on txtSifra.
            If txtSifra.Text = "" Then
                poruka = LR(176) + vbCrLf
                poruka += " - " + lblSifra.Text + vbCrLf
                control = txtSifra
            Else
                ' Trimming writes back into the field, so the character check, the duplicate
                ' lookups, the image names and every saved row all use the trimmed code.
                txtSifra.Text = txtSifra.Text.Trim()
            End If
            ' The code is lowercased, then searched for any character of DisallowedUrlChars; the
            ' message lists those characters joined with ", ". An empty code passes this check,
            ' because IndexOfAny finds nothing in it.
            If txtSifra.Text.ToLower.IndexOfAny(DisallowedUrlChars) >= 0 Then
                If poruka = "" Then
                    poruka = LR(176) + vbCrLf
                    control = txtSifra
                End If
                poruka += " - " & lblSifra.Text & " - " & LR(428) & ": " & String.Join(", ", New String(DisallowedUrlChars)) & vbCrLf
            End If
            If txtNaziv.Text = "" Then
                If poruka = "" Then
                    poruka = LR(176) + vbCrLf
                    control = txtNaziv
                End If
                poruka += " - " + lblNaziv.Text + vbCrLf
            End If
            If LookUpGrupa.EditValue Is Nothing Then
                If poruka = "" Then
                    poruka = LR(176) + vbCrLf
                    control = LookUpGrupa
                End If
                poruka += " - " + lblGrupa.Text + vbCrLf
            End If
            If LookUpTarifa.EditValue Is Nothing Then
                If poruka = "" Then
                    poruka = LR(176) + vbCrLf
                    control = LookUpTarifa
                End If
                poruka += " - " + lblTarifa.Text + vbCrLf
            End If
            ' The income account is required only when RGVrsta holds 347. For any other value it
            ' is neither checked here nor kept in ART_USLUGEPRIHOD below.
            If RGVrsta.EditValue = 347 AndAlso txtKontoPrihoda.Text = "" Then
                If poruka = "" Then
                    poruka = LR(176) + vbCrLf
                    control = txtKontoPrihoda
                End If
                poruka += " - " + lblKontoPrihoda.Text + vbCrLf
            End If
            ' control is set whenever poruka is non-empty, because the check that first writes the
            ' heading also assigns control, so Focus here never runs on Nothing.
            If poruka <> "" Then
                ModPomocneFunkcije.WarningMessage(poruka + vbCrLf + LR(352))
                control.Focus()  'ovdje osiguravas da se focus primjeni na kontrol, pa onda strelice rade dok je fokusiran dropdown
                Exit Sub
            End If
            'Uzeti datum i pri normalnoj proceduri:
            If myDatumPrijave = Nothing Then
                myDatumPrijave = FormatDateTime(Now, DateFormat.ShortDate)
            End If
            poruka = ""
            ' A code that already exists in the cache is never saved. With the Beldelia
            ' licence, the next free number is put into the field and the user has to press
            ' the button again. Without it, the method simply stops.
            If isNew AndAlso classArtikal.cacheArtikli.Rows.Contains(txtSifra.Text) Then
                ModPomocneFunkcije.WarningMessage(LR(173))
                If Not ImaBeldeliaLicencu() Then
                    Exit Sub
                End If
                txtSifra.Text = classArtikal.DajSljedeciBroj()
                Exit Sub
            End If
            ' The catalogue number must not belong to any other code unless the CyteRen or
            ' JaldaVan licence is present; an empty catalogue number is never checked. Single
            ' quotes are doubled so that a value like 12'A stays a valid DataTable filter literal,
            ' and the warning names the first clashing code.
            If ImaLicencuCyteRen() = False AndAlso ImaLicencuJaldaVan() = False AndAlso (String.IsNullOrEmpty(txtKatBr.Text) = False) Then
                Dim da As DataRow() = classArtikal.cacheArtikli.Select("ART_SIFRA<>'" + txtSifra.Text.Replace("'", "''") + "' AND ART_KATBR='" + txtKatBr.Text.Replace("'", "''") + "'")
                If da.Length > 0 Then
                    ModPomocneFunkcije.WarningMessage(LR(2888) + " " & da(0)("ART_SIFRA"))
                    Exit Sub
                End If
            End If

            Dim nizbajtova2() As Byte
            Dim nizbajtova3() As Byte = Nothing
            Dim nizbajtova4() As Byte
            Dim image As Image = Nothing

            If slikaIzmijenjena Then
                bSlikaPromjenjena = True
                If imgArtikal.Image Is Nothing Then
                    bSlikaPromjenjena = False
                End If
            End If
            ' Pictures are processed only when one is shown and bSlikaPromjenjena marks it
            ' changed. Pictures narrower than 100 pixels are refused, so the 100- and 50-pixel
            ' thumbnails below are never enlarged.
            If imgArtikal.Image IsNot Nothing And bSlikaPromjenjena = True Then
                If imgArtikal.Image.Width < 100 Then
                    ModPomocneFunkcije.WarningMessage(LR(184))
                    Exit Sub
                End If
                ' The large copy is capped at 300 pixels wide with the aspect ratio kept. A
                ' 900x600 picture gives a = 3 and a 300x200 bitmap. Narrower pictures are redrawn
                ' at their own size (a = 1). Either way the bytes come from a fresh Bitmap,
                ' encoded in the firm's format.
                If imgArtikal.Image.Width > 300 Then
                    Dim a As Double = imgArtikal.Image.Width / 300
                    Dim bmp As New Bitmap(CInt(imgArtikal.Image.Width / a), CInt(imgArtikal.Image.Height / a))
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.DrawImage(imgArtikal.Image, 0, 0, bmp.Width, bmp.Height)
                    End Using
                    image = bmp
                    ' JPEG is chosen only when GetFirma().ImageExtenzija equals ".jpg"; every
                    ' other value saves PNG, and the same rule is applied to all three sizes.
                    If GetFirma().ImageExtenzija = ".jpg" Then
                        image.Save(Stream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Else
                        image.Save(Stream, System.Drawing.Imaging.ImageFormat.Png)
                    End If
                    ' Stream is closed and disposed after each ToArray, which is why a new
                    ' MemoryStream is created before each thumbnail.
                    nizbajtova2 = Stream.ToArray
                    Stream.Close()
                    Stream.Dispose()
                    bmp.Dispose()
                Else
                    Dim a As Double = 1
                    Dim bmp As New Bitmap(CInt(imgArtikal.Image.Width / a), CInt(imgArtikal.Image.Height / a))
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.DrawImage(imgArtikal.Image, 0, 0, bmp.Width, bmp.Height)
                    End Using
                    image = bmp
                    If GetFirma().ImageExtenzija = ".jpg" Then
                        image.Save(Stream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Else
                        image.Save(Stream, System.Drawing.Imaging.ImageFormat.Png)
                    End If
                    nizbajtova2 = Stream.ToArray
                    Stream.Close()
                    Stream.Dispose()
                    bmp.Dispose()
                End If
                'slika u veličini za thumbnail
                Stream = New MemoryStream
                ' The thumbnail is always 100 pixels wide, because ax is the width divided by 100.
                ' A 900x600 picture gives ax = 9 and a 100x67 bitmap, since CInt rounds 66.67 up.
                Dim ax As Double = imgArtikal.Image.Width / 100
                Dim bmp2 As New Bitmap(CInt(imgArtikal.Image.Width / ax), CInt(imgArtikal.Image.Height / ax))
                Using g2 As Graphics = Graphics.FromImage(bmp2)
                    g2.DrawImage(imgArtikal.Image, 0, 0, bmp2.Width, bmp2.Height)
                End Using
                image = bmp2
                If GetFirma().ImageExtenzija = ".jpg" Then
                    image.Save(Stream, System.Drawing.Imaging.ImageFormat.Jpeg)
                Else
                    image.Save(Stream, System.Drawing.Imaging.ImageFormat.Png)
                End If
                nizbajtova3 = Stream.ToArray
                Stream.Close()
                Stream.Dispose()
                bmp2.Dispose()
                'slika u veličini za mali thumbnail 
                Stream = New MemoryStream
                ' The small thumbnail uses the same scaling to 50 pixels wide: 900x600 gives ax =
                ' 18 and a 50x33 bitmap, since CInt rounds 33.33 down.
                ax = imgArtikal.Image.Width / 50
                Dim bmp3 As New Bitmap(CInt(imgArtikal.Image.Width / ax), CInt(imgArtikal.Image.Height / ax))
                Using g3 As Graphics = Graphics.FromImage(bmp3)
                    g3.DrawImage(imgArtikal.Image, 0, 0, bmp3.Width, bmp3.Height)
                End Using
                image = bmp3
                If GetFirma().ImageExtenzija = ".jpg" Then
                    image.Save(Stream, System.Drawing.Imaging.ImageFormat.Jpeg)
                Else
                    image.Save(Stream, System.Drawing.Imaging.ImageFormat.Png)
                End If
                nizbajtova4 = Stream.ToArray
                Stream.Close()
                Stream.Dispose()
                bmp3.Dispose()

                ' The three sizes are stored under separate names: the code plus "_Large" for the
                ' capped copy, the bare code for the 100-pixel thumbnail, and the code plus "_TS"
                ' for the 50-pixel one.
                classArtikal.SaveImage(txtSifra.Text + "_Large", nizbajtova2)
                classArtikal.SaveImage(txtSifra.Text, nizbajtova3)
                classArtikal.SaveImage(txtSifra.Text + "_TS", nizbajtova4)
            ElseIf bSlikaPromjenjena Then
                ' A picture marked changed but now empty removes the stored image for the trimmed
                ' code instead of saving anything.
                classArtikal.DeleteImage(txtSifra.Text.Trim())
            End If

            If isNew Then
                ' This row takes the cache's schema and is filled below. It is handed to the save
                ' thread rather than added to cacheArtikli in this method.
                drArtikal = classArtikal.cacheArtikli.NewRow
            Else
                drArtikal = classArtikal.cacheArtikli.Rows.Find(txtSifra.Text)
                drArtikal.AcceptChanges()
            End If

            ' The code and catalogue number are trimmed and double quotes are removed from the
            ' name. Most other text fields are stored exactly as typed.
            drArtikal("ART_SIFRA") = (txtSifra.Text).Trim
            drArtikal("ART_NAZIV") = (txtNaziv.Text.Trim.Replace("""", ""))
            drArtikal("ART_NAZIV2") = (txtNaziv2.Text)
            drArtikal("ART_KATBR") = (txtKatBr.Text.Trim)
            drArtikal("ART_JM") = (txtJM.Text)
            drArtikal("ART_VRSTA") = RGVrsta.EditValue
            drArtikal("ART_VRSTANAZIV") = LR(RGVrsta.EditValue)
            drArtikal("ART_GRUPA") = LookUpGrupa.EditValue
            ' The group name comes from the selected row of the group lookup, so the cache row
            ' carries it alongside the group key.
            Dim c As Object = LookUpGrupa.GetColumnValue("AGP_NAZIV")
            drArtikal("AGP_NAZIV") = CStr(c)
            drArtikal("ART_TARIFA") = LookUpTarifa.EditValue
            drArtikal("ART_MASA") = (ceMasaNeto.Text)
            drArtikal("ART_MASABRUTO") = (ceMasaBruto.Text)
            drArtikal("ART_ZAPREMINA") = (ceZapremina.Text)
            drArtikal("ART_KALOPOSTO") = (ceKalo.Text)
            drArtikal("ART_GARANCIJA") = (txtGarancija.Text)
            drArtikal("ART_PROIZVID") = (txtProizvodjac.Text)
            drArtikal("Proizvodjac") = (lbnProizvodjac.Text)
            drArtikal("ART_UVOZNIK") = (txtUvoznik.Text)
            drArtikal("Uvoznik") = (lbnUvoznik.Text)
            ' ART_USLUGEPRIHOD keeps the account only for RGVrsta 347 and is blanked otherwise, so
            ' switching the type away from 347 clears an old account.
            If RGVrsta.EditValue = 347 Then
                drArtikal("ART_USLUGEPRIHOD") = txtKontoPrihoda.Text
            Else
                drArtikal("ART_USLUGEPRIHOD") = String.Empty
            End If
            ' With a country selected, both its key and its DM text are stored, and a missing DM
            ' still yields empty text. With no country, the key becomes DBNull and the text is
            ' empty.
            If LookUpDrzavaPorijekla.EditValue Is Nothing = False Then
                drArtikal("ART_ZEMLJAPORIJEKLA") = LookUpDrzavaPorijekla.EditValue
                Dim model As Object = LookUpDrzavaPorijekla.GetColumnValue("DM")
                If Not model Is Nothing Then
                    drArtikal("DrzavaPorijekla") = CStr(model)
                Else
                    drArtikal("DrzavaPorijekla") = String.Empty
                End If
            Else
                drArtikal("ART_ZEMLJAPORIJEKLA") = DBNull.Value
                drArtikal("DrzavaPorijekla") = String.Empty
            End If
            drArtikal("ART_TROSARINA") = (ceTrosarina.Text)
            drArtikal("ART_PAKOVANJE") = (txtPakovanje.Text)
            drArtikal("ART_DANITRAJANJA") = (txtDaniTrajanja.Text)
            drArtikal("ART_DATUMPRIJAVE") = myDatumPrijave

            drArtikal("ART_POS_PLUKase") = 0
            drArtikal("ART_Aktivno") = ceAktivno.Checked

            drArtikal("ART_KAPACITETAMB") = ceAmbalazaKapacitet.EditValue
            drArtikal("ART_CIJENAAMB") = ceAmbalazaCijena.EditValue

            ' The two service combo indices are stored only when GL_REAL is positive. Otherwise
            ' both columns get 0, the same value as the first combo index.
            If GL_REAL > 0 Then
                drArtikal("ART_GRUPAUSLUGEREAL") = ComboGrupaUsluge.SelectedIndex
                drArtikal("ART_VRSTAUSLUGEREAL") = ComboVrstaUslugeReal.SelectedIndex
            Else
                drArtikal("ART_GRUPAUSLUGEREAL") = 0
                drArtikal("ART_VRSTAUSLUGEREAL") = 0
            End If

            drArtikal("ART_HTMLOPIS") = txtHTMLOPIS.EditValue 'INTERNET -> ECOMMERCE
            ' Every space is removed from the instructions, not only the outer ones: "A 1 B" is
            ' stored as "A1B".
            drArtikal("ART_INSTRUKCIJE") = txtInstrukcije.Text.Trim.Replace(" ", "")
            drArtikal("ART_ZAMJENSKI") = mruZamjenski.Text
            drArtikal("ART_MARKA") = MRUMarka.Text
            drArtikal("ART_RANG") = MRURang.Text
            drArtikal("ART_BREND") = mruBrend.Text
            drArtikal("ART_ORGBROJ") = (txtOrigBroj.Text)

            drArtikal("ART_CARINSKATARIFA") = (txtCarinskaTarifa.Text.Trim)
            drArtikal("CarinskaTarifa") = lbnCarinskaTarifa.Text

            drArtikal("ART_FZO") = txtFZO.Text.Trim
            drArtikal("ART_TEKDOK") = txtTekDok.Text.Trim
            ' AGP_LYONESS is read from the selected group and cast with CShort. A DBNull there
            ' fails the cast on the UI thread, before the save thread is started.
            c = LookUpGrupa.GetColumnValue("AGP_LYONESS")
            drArtikal("AGP_LYONESS") = CShort(c)

            ' classArtikal receives the form, its Name, and whether it was not opened from the
            ' price list. Snimi then runs on a background thread kept in snimiThread, and this
            ' method does not wait for it. Because IsBackground is True, the thread does not keep
            ' the process alive at exit. drArtikal is not touched again on this thread after the
            ' start.
            cArt = New classArtikal(Me, Name, Not PozvanIzCjenovnika)
            snimiThread = New System.Threading.Thread(Sub() cArt.Snimi(drArtikal))
            snimiThread.Name = "SnimiArtikal"
            snimiThread.IsBackground = True
            snimiThread.Start()


            ' DTArt, the form's own article table, is updated only when the form was not opened
            ' from the price list. Unlike the cache row, this row is added here directly with
            ' Rows.Add.
            If PozvanIzCjenovnika = False Then
                Dim dr As DataRow
                If isNew Then
                    dr = DTArt.NewRow
                Else
                    dr = DTArt.Rows.Find(txtSifra.Text)
                    dr.AcceptChanges()
                End If
                dr("ART_SIFRA") = (txtSifra.Text).Trim
                dr("ART_NAZIV") = (txtNaziv.Text)
                dr("ART_NAZIV2") = (txtNaziv2.Text)
                dr("ART_KATBR") = (txtKatBr.Text.Trim)
                dr("ART_JM") = (txtJM.Text)
                dr("ART_VRSTA") = RGVrsta.EditValue
                dr("ART_VRSTANAZIV") = LR(RGVrsta.EditValue)
                dr("ART_GRUPA") = LookUpGrupa.EditValue
                c = LookUpGrupa.GetColumnValue("AGP_NAZIV")
                dr("AGP_NAZIV") = CStr(c)
                dr("ART_TARIFA") = LookUpTarifa.EditValue
                dr("ART_MASA") = (ceMasaNeto.Text)
                dr("ART_MASABRUTO") = (ceMasaBruto.Text)
                dr("ART_ZAPREMINA") = (ceZapremina.Text)
                dr("ART_KALOPOSTO") = (ceKalo.Text)
                dr("ART_GARANCIJA") = (txtGarancija.Text)
                dr("ART_PROIZVID") = (txtProizvodjac.Text)
                dr("Proizvodjac") = (lbnProizvodjac.Text)
                dr("ART_UVOZNIK") = (txtUvoznik.Text)
                dr("Uvoznik") = (lbnUvoznik.Text)
                If RGVrsta.EditValue = 347 Then
                    dr("ART_USLUGEPRIHOD") = txtKontoPrihoda.Text
                Else
                    dr("ART_USLUGEPRIHOD") = String.Empty
                End If
                If LookUpDrzavaPorijekla.EditValue Is Nothing = False Then
                    dr("ART_ZEMLJAPORIJEKLA") = LookUpDrzavaPorijekla.EditValue
                    Dim model As Object = LookUpDrzavaPorijekla.GetColumnValue("DM")
                    If Not model Is Nothing Then
                        dr("DrzavaPorijekla") = CStr(model)
                    Else
                        dr("DrzavaPorijekla") = String.Empty
                    End If
                Else
                    dr("ART_ZEMLJAPORIJEKLA") = DBNull.Value
                    dr("DrzavaPorijekla") = String.Empty
                End If
                dr("ART_TROSARINA") = (ceTrosarina.Text)
                dr("ART_PAKOVANJE") = (txtPakovanje.Text)
                dr("ART_DANITRAJANJA") = (txtDaniTrajanja.Text)
                dr("ART_DATUMPRIJAVE") = myDatumPrijave

                dr("ART_POS_PLUKase") = 0
                dr("ART_Aktivno") = ceAktivno.Checked

                dr("ART_KAPACITETAMB") = ceAmbalazaKapacitet.EditValue
                dr("ART_CIJENAAMB") = ceAmbalazaCijena.EditValue

                If GL_REAL > 0 Then
                    dr("ART_GRUPAUSLUGEREAL") = ComboGrupaUsluge.SelectedIndex
                    dr("ART_VRSTAUSLUGEREAL") = ComboVrstaUslugeReal.SelectedIndex
                Else
                    dr("ART_GRUPAUSLUGEREAL") = 0
                    dr("ART_VRSTAUSLUGEREAL") = 0
                End If

                dr("ART_HTMLOPIS") = txtHTMLOPIS.EditValue 'INTERNET -> ECOMMERCE
                ' Spaces are removed the same way as in the cache row, so both tables hold
                ' identical instruction text.
                dr("ART_INSTRUKCIJE") = txtInstrukcije.Text.Trim.Replace(" ", "")
                dr("ART_ZAMJENSKI") = mruZamjenski.Text
                dr("ART_MARKA") = MRUMarka.Text
                dr("ART_RANG") = MRURang.Text
                dr("ART_BREND") = mruBrend.Text
                dr("ART_ORGBROJ") = (txtOrigBroj.Text)
                dr("ART_CARINSKATARIFA") = (txtCarinskaTarifa.Text.Trim)
                dr("CarinskaTarifa") = lbnCarinskaTarifa.Text
                dr("ART_FZO") = txtFZO.Text.Trim
                dr("ART_TEKDOK") = txtTekDok.Text.Trim
                If isNew Then
                    DTArt.Rows.Add(dr)
                Else
                    dr.AcceptChanges()
                End If
            End If
            If isNew Then
                ' myRowIndex becomes the grid handle of the row holding the new code, searched in
                ' colART_SIFRA from row 0. When the form was opened from the price list, DTArt did
                ' not receive the row, so the search may find nothing.
                myRowIndex = GView.LocateByValue(0, colART_SIFRA, txtSifra.Text)
            End If

            If isNew Then
                ' Rows of GCSklad's focused view are read by index from 0 to RowCount - 1. Each
                ' row whose SKL_AKTIVNO is true gets a price-cache row and a
                ' DodajArtikalNaSkladiste call; inactive rows are skipped, and an empty view
                ' leaves nizkonta empty.
                With DirectCast(GCSklad.FocusedView, ColumnView)
                    For lngI As Integer = 0 To .RowCount - 1
                        If CBool(.GetRowCellValue(lngI, "SKL_AKTIVNO")) = True Then
                            Dim dr_Cjenovnik As DataRow = classCjenovnik.cacheSkladCijene.NewRow
                            dr_Cjenovnik!SKC_SKLADISTE = .GetRowCellValue(lngI, "SKL_ID").ToString
                            dr_Cjenovnik!SKC_SIFRA = txtSifra.Text.Trim
                            dr_Cjenovnik!SKC_VS = CShort(.GetRowCellValue(lngI, "SKL_VRSTA_SKLADISTA").ToString())
                            dr_Cjenovnik!SKC_OPIS = String.Empty
                            dr_Cjenovnik!ART_KATBR = txtKatBr.Text
                            dr_Cjenovnik!ART_NAZIV = txtNaziv.Text
                            dr_Cjenovnik!ART_JM = txtJM.Text
                            dr_Cjenovnik!TAR_BROJ = LookUpTarifa.EditValue
                            ' The tariff percentage and the group's DM text are read from the
                            ' currently selected rows of the two lookups, so every warehouse row
                            ' gets the same values.
                            Dim itemCijena As Object = LookUpTarifa.GetColumnValue("TAR_POSTO")

                            dr_Cjenovnik!TAR_POSTO = CDec(itemCijena)
                            dr_Cjenovnik!SKL_VRSTA_SKLADISTA = CShort(.GetRowCellValue(lngI, "SKL_VRSTA_SKLADISTA").ToString())
                            Dim grupa As Object = LookUpGrupa.GetColumnValue("DM")
                            dr_Cjenovnik!Grupa = CStr(grupa)
                            dr_Cjenovnik!Proizvodjac = lbnProizvodjac.Text
                            dr_Cjenovnik!Uvoznik = lbnUvoznik.Text

                            If LookUpDrzavaPorijekla.EditValue Is Nothing = False Then
                                Dim model As Object = LookUpDrzavaPorijekla.GetColumnValue("DM")
                                dr_Cjenovnik!ZemljaPorijekla = CStr(model)
                            Else
                                dr_Cjenovnik!ZemljaPorijekla = String.Empty
                            End If
                            dr_Cjenovnik!ART_VRSTA = RGVrsta.EditValue
                            dr_Cjenovnik!ART_PAKOVANJE = txtPakovanje.Text
                            dr_Cjenovnik!ART_MARKA = MRUMarka.Text
                            dr_Cjenovnik!ART_RANG = MRURang.Text
                            dr_Cjenovnik!ART_ZAMJENSKI = mruZamjenski.Text
                            dr_Cjenovnik!ART_CARINSKATARIFA = txtCarinskaTarifa.Text.Trim
                            ' Calling AcceptChanges right after Add marks this row, and any other
                            ' pending row in cacheSkladCijene, as unchanged. The cache therefore
                            ' holds it as current data rather than as a pending insert.
                            classCjenovnik.cacheSkladCijene.Rows.Add(dr_Cjenovnik)
                            classCjenovnik.cacheSkladCijene.AcceptChanges()

                            classArtikal.DodajArtikalNaSkladiste(txtSifra.Text, .GetRowCellValue(lngI, "SKL_ID").ToString(), CShort(.GetRowCellValue(lngI, "SKL_VRSTA_SKLADISTA").ToString()))
                            ' nizkonta collects the IDs of the warehouses used, separated by "|":
                            ' warehouses 1, 4 and 7 give "1|4|7". The copy record below receives
                            ' it.
                            If nizkonta = "" Then
                                nizkonta = .GetRowCellValue(lngI, "SKL_ID").ToString()
                            Else
                                nizkonta = nizkonta & "|" & .GetRowCellValue(lngI, "SKL_ID").ToString()
                            End If
                        End If
                    Next
                End With
            End If

            cArtikal.Dispose()
            If Not isNew AndAlso _OldAktivno <> ceAktivno.Checked Then
                Dim cCjenovnik As New classCjenovnik()
                cCjenovnik.OsvjeziStatusAktivno(ceAktivno.Checked, 0, txtSifra.Text)
                cCjenovnik.Dispose()
            End If

            ' When opened from the price list, the caller's callback receives the new code,
            ' catalogue number, name, unit and type, with the name passed twice and an empty last
            ' argument. DialogResult becomes OK only if a callback was set.
            If PozvanIzCjenovnika Then
                If _SetCjenovnikCallBack IsNot Nothing Then
                    _SetCjenovnikCallBack.Invoke(txtSifra.Text, txtKatBr.Text, txtNaziv.Text, txtJM.Text, RGVrsta.EditValue, txtNaziv.Text, "")
                    DialogResult = DialogResult.OK
                End If
            Else
                ' Otherwise CopyHash is replaced by a new table holding a single CopyArtikla under
                ' key 0, a snapshot of the values just entered, including the warehouse list in
                ' nizkonta.
                CopyHash = New Hashtable
                Dim cpyartikla As CopyArtikla
                cpyartikla = New CopyArtikla
                cpyartikla.Naziv = txtNaziv.Text
                cpyartikla.Opis = txtNaziv2.Text

                ' A missing HTML description is stored in the copy as a single space rather than
                ' Nothing.
                If txtHTMLOPIS.EditValue Is Nothing Then
                    cpyartikla.HTMLOpis = " "
                Else
                    cpyartikla.HTMLOpis = txtHTMLOPIS.EditValue
                End If
                cpyartikla.Kataloski = txtKatBr.Text
                cpyartikla.JM = txtJM.Text
                cpyartikla.Tarifa = LookUpTarifa.EditValue
                cpyartikla.Grupa = LookUpGrupa.EditValue
                cpyartikla.Proizvodjac = txtProizvodjac.Text
                cpyartikla.Uvoznik = txtUvoznik.Text
                cpyartikla.Garancija = txtGarancija.Text
                cpyartikla.ZemljaPorijekla = LookUpDrzavaPorijekla.EditValue
                ' The numeric fields are turned back into text with FormatNumber: five decimals
                ' for net mass, gross mass and excise, three for volume and shrinkage.
                cpyartikla.MasaNeto = FormatNumber(ceMasaNeto.Text, 5)
                cpyartikla.MasaBruto = FormatNumber(ceMasaBruto.Text, 5)
                cpyartikla.Zapremina = FormatNumber(ceZapremina.Text, 3)
                cpyartikla.Trosarina = FormatNumber(ceTrosarina.Text, 5)
                cpyartikla.Kalo = FormatNumber(ceKalo.Text, 3)
                cpyartikla.Pakovanje = txtPakovanje.Text
                cpyartikla.Tip = RGVrsta.EditValue
                cpyartikla.KontoPrihoda = txtKontoPrihoda.Text
                cpyartikla.DaniTrajanja = txtDaniTrajanja.Text
                cpyartikla.nizkonta = nizkonta

                cpyartikla.ambalazaCijena = ceAmbalazaCijena.EditValue
                cpyartikla.ambalazaKapacitet = ceAmbalazaKapacitet.EditValue
                cpyartikla.Instrukcije = txtInstrukcije.Text
                cpyartikla.Zamjenski = mruZamjenski.Text
                cpyartikla.Marka = MRUMarka.Text
                cpyartikla.Rang = MRURang.Text
                cpyartikla.Brend = mruBrend.Text
                cpyartikla.OrigBroj = txtOrigBroj.Text
                cpyartikla.CarinskaTarifa = txtCarinskaTarifa.Text
                CopyHash.Add(0, cpyartikla)
            End If
            ' Clearing isNew ends the save path, so later clicks on the button only reopen the
            ' barcode dialog.
            isNew = False
        End If

        ' The dialog gets cArtikal's barcode list, the current code, and OsvjeziBarKodove through
        ' SetBarKodoviCallBack. ShowDialog with Me as owner blocks until the dialog closes.
        Dim barkodforma As New ArtikliBarKodoviForm With _
                                           {.SviBarKodovi = cArtikal.BarKodovi,
                                           .SifraArtikla = txtSifra.Text,
                                           .SetBarKodoviCallBack = AddressOf OsvjeziBarKodove}
        barkodforma.ShowDialog(Me)
    End Sub
End Class
