Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Partial Public Class RMFakturaUCD
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(ByVal PodVD As String, ByVal DokNaslov As String, ByVal FazID As Integer, Optional ByVal ParDok As String = "1", Optional ByVal ParMemo As String = "0", Optional ByVal ParBarKod As String = "0", Optional ByVal ParPrimalac As String = "0", Optional ByVal ParRok As String = "0", Optional ByVal ParMasaZapremina As String = "0", Optional ByVal ParDodatniOpis As String = "0", Optional ByVal ParSerijski As String = "0", Optional ByVal ParSortBy As String = "dbo.tblRMSta.RMS_ID ASC", Optional ByVal ParPoGrupama As String = "0", Optional ByVal ParNeto As String = "0", Optional ByVal isFU As Boolean = False, Optional ByVal ParOznaka As String = "0")
        InitializeComponent()
        If gK > 3 Then
            myGK = 3
        Else : myGK = gK
        End If

        Dim dsFaktura As New DataSet("Izvjestaji1")

        Dim ServisRM As New CloudRM.CloudRMClient()
        ServisRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ServisRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        ServisRM.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim strSortByEncrypted As String
        Dim strSalt As String = String.Empty
        strSortByEncrypted = EncryptString(ParSortBy, strSalt)
        strSortByEncrypted = strSalt & strSortByEncrypted

        Try
            dsFaktura = ServisRM.PrintFaktura_UCD(gFirmaGUID, FazID, strSortByEncrypted)
            ServisRM.Close()
        Catch ex As Exception
            ServisRM.Abort()
            GlobalServiceMessage("RMFakturaUCD", ex.ToString)
            Exit Sub
        End Try

        Dim i, j As Integer
        Dim strNacinPlacanja, strDodatniOpis As String
        i = 0
        strNacinPlacanja = ""
        strDodatniOpis = ""
        j = 0
        Dim decKursunaLista As Decimal = 1


        If dsFaktura.Tables("Faktura").Rows.Count > 0 Then
            Dim strVALUTAFAK As String = (dsFaktura.Tables("Faktura").Rows(0).Item("VALUTA"))
            Dim dtmDATDOK As Date = (dsFaktura.Tables("Faktura").Rows(i).Item("DATDOK"))
            decKursunaLista = classKursnaLista.GetKursNaDatumLINQ(strVALUTAFAK, dtmDATDOK)
            If Double.IsNaN(decKursunaLista) Or Double.IsInfinity(decKursunaLista) Then
                decKursunaLista = 1 'ako kurs nije unesen uzeti 1
            ElseIf decKursunaLista = 0 Then
                decKursunaLista = 1 'ako kurs ima vrijednost 0 uzeti 1
            End If
            j = (dsFaktura.Tables("Faktura").Rows(i).Item("KONTO"))
        End If


        Dim mySklad As New classSklad(j)
        Dim decUk As Decimal = 0

        For i = 0 To dsFaktura.Tables("Faktura").Rows.Count - 1
            strDodatniOpis = String.Empty
            If NullToPrazno(dsFaktura.Tables("Faktura").Rows(i).Item("KO")) <> "" Then
                dsFaktura.Tables("Faktura").Rows(i).Item("NAPOMENA") = dsFaktura.Tables("Faktura").Rows(i).Item("NAPOMENA")
            End If
            dsFaktura.Tables("Faktura").Rows(i).Item("POPUSTPOSRACUNICA") = classPolitike.BazaToDisplay_Broj(dsFaktura.Tables("Faktura").Rows(i).Item("POPUSTPOSRACUNICA"))
            dsFaktura.Tables("Faktura").Rows(i).Item("POPUSTOPIS") = classPolitike.BazaToDisplay_Naziv(dsFaktura.Tables("Faktura").Rows(i).Item("POPUSTOPIS"))
            If ParDok = "3" Then
                decUk = decUk + dsFaktura.Tables("Faktura").Rows(i).Item("IZNOSSA")
                dsFaktura.Tables("Faktura").Rows(i).Item("CIJENABEZ") = FMDec(dsFaktura.Tables("Faktura").Rows(i).Item("CIJENABEZ") / decKursunaLista, 2)
                dsFaktura.Tables("Faktura").Rows(i).Item("POREZ") = dsFaktura.Tables("Faktura").Rows(i).Item("POREZ") / decKursunaLista
                dsFaktura.Tables("Faktura").Rows(i).Item("POREZ_PRECIZNI") = dsFaktura.Tables("Faktura").Rows(i).Item("POREZ_PRECIZNI") / decKursunaLista
                dsFaktura.Tables("Faktura").Rows(i).Item("CIJENASA") = FMDec(dsFaktura.Tables("Faktura").Rows(i).Item("CIJENASA") / decKursunaLista, 2)
                dsFaktura.Tables("Faktura").Rows(i).Item("CIJENAPOPUSTSA") = FMDec(dsFaktura.Tables("Faktura").Rows(i).Item("CIJENAPOPUSTSA") / decKursunaLista, 2)
                dsFaktura.Tables("Faktura").Rows(i).Item("IZNOSBEZ") = FMDec(dsFaktura.Tables("Faktura").Rows(i).Item("IZNOSBEZ") / decKursunaLista, 2)
                dsFaktura.Tables("Faktura").Rows(i).Item("IZNOSSA") = FMDec(dsFaktura.Tables("Faktura").Rows(i).Item("IZNOSSA") / decKursunaLista, 2)
                dsFaktura.Tables("Faktura").Rows(i).Item("UPLATA") = dsFaktura.Tables("Faktura").Rows(i).Item("UPLATA") / decKursunaLista
                dsFaktura.Tables("Faktura").Rows(i).Item("OSNOVICA") = dsFaktura.Tables("Faktura").Rows(i).Item("OSNOVICA") / decKursunaLista
            Else
                dsFaktura.Tables("Faktura").Rows(i).Item("VALUTA") = GetFirma().DomVal
            End If

            dsFaktura.Tables("Faktura").Rows(i).Item("NACINPLACANJA") = GetNacinPlacanja(dsFaktura.Tables("NP"))

            If mySklad.SKH_InUse = True Then
                dsFaktura.Tables("Faktura").Rows(i).Item("MJESTOIZDAVANJA") = mySklad.SKH_GradIme
            Else
                dsFaktura.Tables("Faktura").Rows(i).Item("MJESTOIZDAVANJA") = GetFirma().GradIme
            End If

            If ParNeto = "1" Then
                dsFaktura.Tables("Faktura").Rows(i).Item("CIJENABEZ") = dsFaktura.Tables("Faktura").Rows(i).Item("CIJENAPOPUSTBEZ")
                dsFaktura.Tables("Faktura").Rows(i).Item("CIJENASA") = dsFaktura.Tables("Faktura").Rows(i).Item("CIJENAPOPUSTSA")
                dsFaktura.Tables("Faktura").Rows(i).Item("POPUSTPOSRACUNICA") = String.Empty
                dsFaktura.Tables("Faktura").Rows(i).Item("POPUSTOPIS") = String.Empty
                dsFaktura.Tables("Faktura").Rows(i).Item("POPUST") = 0D
                dsFaktura.Tables("Faktura").Rows(i).Item("POPUSTPOS") = 0D
            End If
            Me.DetailReport.Visible = True

            If NullToPrazno(dsFaktura.Tables("Faktura").Rows(i).Item("DODATNIOPIS")) <> "" Then
                strDodatniOpis = "Veza: " & dsFaktura.Tables("Faktura").Rows(i).Item("DODATNIOPIS")
            End If

            If dsFaktura.Tables("Faktura").Rows(i).Item("ARTIKAL_FORM") <> "" Then
                If String.IsNullOrEmpty(strDodatniOpis) Then
                    strDodatniOpis = "Form:" & dsFaktura.Tables("Faktura").Rows(i).Item("ARTIKAL_FORM")
                Else
                    strDodatniOpis = strDodatniOpis & ", Form:" & dsFaktura.Tables("Faktura").Rows(i).Item("ARTIKAL_FORM")
                End If
            End If

            If strDodatniOpis = "" Then
                strDodatniOpis = "Kat: " & dsFaktura.Tables("Faktura").Rows(i).Item("ARTIKAL_KAT") & " "
            Else
                strDodatniOpis = strDodatniOpis & ", Kat: " & dsFaktura.Tables("Faktura").Rows(i).Item("ARTIKAL_KAT") & " "
            End If

            If dsFaktura.Tables("Faktura").Rows(i).Item("POPUSTPOSRACUNICA") <> "" Then
                strDodatniOpis = strDodatniOpis & ", " & LR(1077) & ":" & dsFaktura.Tables("Faktura").Rows(i).Item("POPUSTPOSRACUNICA") & "%"
            End If

            If ParSerijski = "1" Then
                If NullToPrazno(dsFaktura.Tables("Faktura").Rows(i).Item("SERBR").ToString.Trim) <> "" Then
                    strDodatniOpis = strDodatniOpis & ", " & LR(1273) & ":" & dsFaktura.Tables("Faktura").Rows(i).Item("SERBR")
                End If
                If NullToPrazno(dsFaktura.Tables("Faktura").Rows(i).Item("GARANCIJA").ToString.Trim) <> "" Then
                    strDodatniOpis = strDodatniOpis & ", " & LR(345) & ":" & dsFaktura.Tables("Faktura").Rows(i).Item("GARANCIJA")
                End If
            End If

            If ParRok = "1" Then
                strDodatniOpis = strDodatniOpis & ", " & LR(1663) & ":" & dsFaktura.Tables("Faktura").Rows(i).Item("ROKTRAJANJA")
            End If

            If ParMasaZapremina = "1" AndAlso dsFaktura.Tables("Faktura").Rows(i).Item("ZAPREMINA") <> 0 Then
                strDodatniOpis = strDodatniOpis & ", " & LR(1779) & ":" & FormatNumber(dsFaktura.Tables("Faktura").Rows(i).Item("ZAPREMINA"), 2)
            End If

            If ParBarKod = "0" Then
                If NullToPrazno(dsFaktura.Tables("Faktura").Rows(i).Item("ARTIKAL_BARKOD")) <> "" Then
                    strDodatniOpis = strDodatniOpis & ", " & LR(339) & ":" & dsFaktura.Tables("Faktura").Rows(i).Item("ARTIKAL_BARKOD")
                End If
            ElseIf ParBarKod = "2" Then
                strDodatniOpis = strDodatniOpis & ", " & LR(339) & ":" & GetBarKodNiz(dsFaktura.Tables("Faktura").Rows(i).Item("ARTIKAL_SIFRA"))
            End If

            If ParDok = "5" AndAlso dsFaktura.Tables("Faktura").Rows(i).Item("TROSARINA") <> 0 Then
                strDodatniOpis = strDodatniOpis & ", " & LR(1932) & ":" & FormatNumber(dsFaktura.Tables("Faktura").Rows(i).Item("TROSARINA"), 2)
            End If

            dsFaktura.Tables("Faktura").Rows(i).Item("DODATNIOPIS") = strDodatniOpis
        Next

        If PodVD = "Normalna faktura" AndAlso dsFaktura.Tables("Faktura").Rows.Count > 0 Then
            Me.lblFiskalni.Text = "BF:" & dsFaktura.Tables("Faktura").Rows(0).Item("FISKLANI_ISJECAK")
        ElseIf PodVD = "Avansna faktura" Then
            Me.lblFiskalni.Text = String.Empty
        ElseIf PodVD = "Reklamirana faktura" AndAlso dsFaktura.Tables("Faktura").Rows.Count > 0 Then
            Me.lblFiskalni.Text = "BF:" & dsFaktura.Tables("Faktura").Rows(0).Item("KO") & "  RF:" & dsFaktura.Tables("Faktura").Rows(0).Item("FISKLANI_ISJECAK")
        Else : Me.lblFiskalni.Text = String.Empty
        End If

        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(dsFaktura.Tables("Faktura").Copy)
        dsFaktura.Dispose()

        Me.lblFirmaNaziv.Text = GetFirma().FirmaIme
        Me.lblFirmaAdresa.Text = GetFirma().Adresa
        Me.lblFirmaZipGrad.Text = GetFirma().ZIP & " " & GetFirma().GradIme
        Me.lblFirmaTel.Text = ("Tel:" & GetFirma().Tel)
        Me.lblFirmaEMail.Text = GetFirma().Email
        Me.lblFirmaWWW.Text = GetFirma().WWWW
        Me.lblFirmaJIB.Text = GetFirma().JIB
        Me.lblFirmaPIB.Text = GetFirma().PIB
        Me.lblFirmaSud.Text = GetFirma().SUD

        Me.lblRacun1.Text = GetFirma().BankaPlate & " " & GetFirma().RacunPlate

        DokNaslov = DokNaslov.Replace(LR(673), "")
        Me.lblFaktura.Text = DokNaslov
        Me.lblKupac.Text = LR(495) & ":"
        Me.lblPrimalac.Text = LR(686) & ":"
        Me.lblDatum.Text = LR(261) & ":"
        Me.lblDPO.Text = LR(933) & ":"
        Me.lblNacinPlacanja.Text = LR(1271) & ":"
        Me.lblMjestoIzdavanja.Text = LR(2160) & ":"
        Me.lblKomercijalist.Text = LR(932) & ":"
        Me.lblOtpremnica.Text = LR(1250) & ":"
        Me.lblDatumOtpremnice.Text = LR(2027) & ":"
        Me.lblValuta.Text = LR(710) & ":"
        Me.lblRBr.Text = LR(2734)
        Me.lblARTIKAL.Text = LR(346)
        Me.lblSIFRA.Text = LR(181)
        Me.lblNAZIV.Text = LR(336)
        Me.lblJM.Text = LR(1073)
        Me.lblKOL.Text = LR(929)
        Me.lblCijenaSa.Text = LR(1068)
        Me.lblCijenaBez.Text = LR(922)
        Me.lblPOREZ.Text = LR(1970)
        Me.lblPorezIznos.Text = LR(709)
        Me.lblIZNOSBEZ.Text = LR(2031)


        Me.lbsZaokruzenje.Text = LR(2735) & ":"
        Me.lbsIZNOSBEZ.Text = LR(2031) & ":"
        Me.lbsPOREZ.Text = LR(823) & ":"
        Me.lbsIZNOSSA.Text = LR(2032) & ":"
        Me.lbsUplata.Text = LR(1430) & ":"
        Me.lbsZaPlatiti.Text = LR(1431) & ":"

        Me.lblVrUgMat.Text = LR(1068) & ":"
        Me.lblVrUgUsl.Text = LR(1863) & ":"
        Me.lblVrUslKM.Text = LR(1863) & " (KM):"
        Me.lblVrFakture.Text = LR(1864) & ":"
        Me.lblPaketa.Text = LR(2038) & ":"
        Me.lblIznosUslugeKM.Text = FMDec(decUk, 2)

        Me.lblFakturirao.Text = LR(1533)
        Me.lblOvlastena.Text = LR(2238)
        Me.lblPreuzeo.Text = LR(2033)
        If dsFaktura.Tables("Faktura").Rows.Count > 0 Then Me.lblFakturirao2.Text = NullToPrazno(dsFaktura.Tables("Faktura").Rows(0).Item("JUZER"))
        Me.lblOvlastena2.Text = GetFirma().Direktor
        Me.lblKorisnik.Text = "lorneTra Cloud korisnik:" & GetFirma().FirmaIme

        Me.lblPNB.Text = LR(699) & ": "
        Me.lblOsnovica.Text = LR(2036) & ": "
        Me.lblZapremina.Text = LR(1779) & ":"
        Me.lblMasa.Text = LR(342) & ":"
        Me.lblTrosarina.Text = LR(1932) & ":"
        Me.lblPrelevman.Text = LR(2026) & ":"

        If ParMasaZapremina = "0" Then
            Me.lblZapremina.Visible = False
            Me.sumZapremina.Visible = False
            Me.lblMasa.Visible = False
            Me.sumMasa.Visible = False
            Me.sumMasaBruto.Visible = False
            Me.lblPaketa.Visible = False
            Me.fldPaketa.Visible = False
        End If

        If ParDok <> "5" Then
            Me.lblTrosarina.Visible = False
            Me.sumTrosarina.Visible = False
            Me.lblPrelevman.Visible = False
            Me.sumPrelevman.Visible = False
            Me.fldNapomena.LocationF = New Point(0, lblTrosarina.LocationF.Y)
            If ParMasaZapremina = "0" Then
                Me.fldNapomena.LocationF = New Point(0, lblZapremina.LocationF.Y)
            End If
        End If

        '----------------------------------------------------------------------------------Grupe i podgrupe
        Me.GHGrupa.Visible = True
        '----------------------------------------------------------------------------------Grupe i podgrupe
        If ParPrimalac = "0" Then
            Me.pnlPrimalac.Visible = False
            Me.lblPrimalac.Visible = False
        End If

        If ParNeto = "1" Then
            Me.lblCijenaSa.HeightF = 46.48
            Me.fldCIJENASA.LocationF = New System.Drawing.Point(555, 0)
            Me.fldCIJENASA.WidthF = 97.21
            Me.lblCijenaSa.Visible = False
            Me.fldCIJENASA.Visible = False
            Me.lblCijenaBez.Visible = False
            Me.lblCijenaBez.HeightF = 46.48
            Me.fldCIJENABEZ.Visible = False
        End If

        If ParMemo = "0" Then
            Me.GHLogo.Visible = True
            Me.GHPredefinisano.Visible = False
            Me.GHRTF.Visible = False
            Me.GFLogo.Visible = True

            Dim msHeader, msFooter As New MemoryStream()
            Dim tHeaderPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

            If Not tHeaderPath.EndsWith(Path.DirectorySeparatorChar) Then
                tHeaderPath = tHeaderPath & Path.DirectorySeparatorChar
            End If
            Try
                If isFU = True Then
                    If File.Exists(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija) Then
                        msHeader = (New System.IO.MemoryStream(File.ReadAllBytes(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija)))
                        msHeader.Position = 0
                    End If

                    If File.Exists(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma().ImageExtenzija) Then
                        msFooter = (New System.IO.MemoryStream(File.ReadAllBytes(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma().ImageExtenzija)))
                        msFooter.Position = 0
                    End If
                Else
                    If mySklad.SKH_InUse = True Then
                        If File.Exists(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_H_" & j & "_HQ" & GetFirma().ImageExtenzija) Then
                            Me.PBTop.Sizing = ImageSizeMode.ZoomImage
                            msHeader = (New System.IO.MemoryStream(File.ReadAllBytes(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_H_" & j & "_HQ" & GetFirma().ImageExtenzija)))
                            msHeader.Position = 0
                        ElseIf File.Exists(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_H_" & j & GetFirma().ImageExtenzija) Then
                            msHeader = (New System.IO.MemoryStream(File.ReadAllBytes(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_H_" & j & GetFirma().ImageExtenzija)))
                            msHeader.Position = 0
                        End If

                        If File.Exists(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_F_" & j & "_HQ" & GetFirma().ImageExtenzija) Then
                            Me.PBBottom.Sizing = ImageSizeMode.ZoomImage
                            msFooter = (New System.IO.MemoryStream(File.ReadAllBytes(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_F_" & j & "_HQ" & GetFirma().ImageExtenzija)))
                            msFooter.Position = 0
                        ElseIf File.Exists(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_F_" & j & GetFirma().ImageExtenzija) Then
                            msFooter = (New System.IO.MemoryStream(File.ReadAllBytes(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_F_" & j & GetFirma().ImageExtenzija)))
                            msFooter.Position = 0
                        End If
                    Else
                        If File.Exists(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija) Then
                            msHeader = (New System.IO.MemoryStream(File.ReadAllBytes(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija)))
                            msHeader.Position = 0
                        End If

                        If File.Exists(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma().ImageExtenzija) Then
                            msFooter = (New System.IO.MemoryStream(File.ReadAllBytes(tHeaderPath & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma().ImageExtenzija)))
                            msFooter.Position = 0
                        End If
                    End If
                End If

                If msHeader.Length > 0 Then
                    Me.PBTop.Image = Image.FromStream(msHeader)
                End If

                If msFooter.Length > 0 Then
                    Me.PBBottom.Image = Image.FromStream(msFooter)
                Else
                    Me.GFLogo.Visible = False
                End If
            Catch ex As Exception
            Finally
                mySklad.Dispose()
            End Try

        ElseIf ParMemo = "1" Then
            mySklad.Dispose()
            Me.GHLogo.Visible = False
            Me.GFLogo.Visible = False
            Me.GHRTF.Visible = False
            Me.GHPredefinisano.Visible = True

            If Not isFU Then

                mySklad = New classSklad(j)

                If mySklad.SKH_InUse = True Then
                    Me.lblFirmaNaziv.Text = mySklad.SKH_Naziv
                    Me.lblFirmaAdresa.Text = mySklad.SKH_Adresa
                    Me.lblFirmaZipGrad.Text = mySklad.SKH_ZIP & " " & mySklad.SKH_GradIme
                    Me.lblFirmaTel.Text = ("Tel:" & mySklad.SKH_Telefon)
                    Me.lblFirmaEMail.Text = mySklad.SKH_Email
                    Me.lblFirmaWWW.Text = mySklad.SKH_WWW
                    Me.lblFirmaJIB.Text = mySklad.SKH_JIB
                    Me.lblFirmaSud.Text = mySklad.SKH_SUD
                    Me.lblRacun1.Text = mySklad.SKH_Banka & " " & mySklad.SKH_Racun
                End If
                mySklad.Dispose()
            End If
        ElseIf ParMemo = "2" Then
            mySklad.Dispose()
            Dim dV As Decimal = 0
            Me.GHLogo.Visible = True
            Me.GFLogo.Visible = True
            Me.GHPredefinisano.Visible = False
            Me.GHRTF.Visible = False
            Me.PBTop.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.PBTop.HeightF = 1
            Me.PBBottom.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.PBBottom.HeightF = 1


            If isFU Then
                dV = (GetFirma().VisinaHeader * KOEFREPORTS) - 40
                If dV < 0 Then
                    dV = 0
                End If
                Me.GHLogo.HeightF = Convert.ToSingle(dV)
                dV = (GetFirma().VisinaFooter * KOEFREPORTS) - 40
                If dV < 0 Then
                    dV = 0
                End If
                Me.PBBottom.HeightF = Convert.ToSingle(dV)
                Me.GFLogo.HeightF = Convert.ToSingle(dV)
            Else
                mySklad = New classSklad(j)

                If mySklad.SKH_InUse = True Then
                    dV = (mySklad.SKH_VisinaHeadera * KOEFREPORTS) - 40
                    If dV < 0 Then
                        dV = 0
                    End If
                    Me.GHLogo.HeightF = Convert.ToSingle(dV)
                    dV = (mySklad.SKH_VisinaFootera * KOEFREPORTS) - 40
                    If dV < 0 Then
                        dV = 0
                    End If
                    Me.GFLogo.HeightF = Convert.ToSingle(dV)
                    Me.PBBottom.HeightF = Convert.ToSingle(dV)
                Else
                    dV = (GetFirma().VisinaHeader * KOEFREPORTS) - 40
                    If dV < 0 Then
                        dV = 0
                    End If
                    Me.GHLogo.HeightF = Convert.ToSingle(dV)
                    dV = (GetFirma().VisinaFooter * KOEFREPORTS) - 40
                    If dV < 0 Then
                        dV = 0
                    End If
                    Me.GFLogo.HeightF = Convert.ToSingle(dV)
                    Me.PBBottom.HeightF = Convert.ToSingle(dV)
                End If
                mySklad.Dispose()
            End If
        ElseIf ParMemo = "3" Then
        End If

        If Not (ParDok = "1" Or ParDok = "3" Or ParDok = "5") Then
            Me.lblPreuzeo.Text = LR(917)
        End If

        If ParOznaka = "0" Then
            Me.lblOznaka.ForeColor = Color.Red
            Me.lblOznaka.Text = LR(1528)
        ElseIf ParOznaka = "1" Then
            Me.lblOznaka.ForeColor = Color.Blue
            Me.lblOznaka.Text = LR(1529)
        ElseIf ParOznaka = "3" Then
            Me.lblOznaka.ForeColor = Color.Green
            Me.lblOznaka.Text = LR(1329)
        Else
            Me.lblOznaka.Text = ""
        End If

    End Sub

End Class
