' Builds a DevExpress supplier-order report: the constructor fetches order rows from the CloudRM
' web service, rewrites them in memory according to the mode arguments, binds the resulting table
' to the report's data source and then sets the captions. The steps run in a fixed order: service
' call, per-row text and quantity changes, package filtering, barcode filling, division into
' packages, captions and band removal. FixedResursi fills the footer from the current firm and
' user. An exception raised after the service call does not propagate; its text replaces the
' document title.
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRM
Imports System.ServiceModel
Public Class RMNarudzbeDOB
    ''' <summary>
    ''' Holds gK capped at 3, e.g. gK 5 gives 3 and gK 2 gives 2.
    ''' </summary>
    Dim myGK As Short
    ''' <summary>
    ''' ZagID = ID Dokumenta prvog u nizu! 
    ''' </summary>
    ''' <param name="isZbirno">0=detaljan, 1=Zbirni, 2= Za pakete</param>
    Sub New(ByVal DokNaslov As String, ByVal ZagID As String, ByVal xSortBy As String, ByVal saDetalji As Short, ByVal isZbirno As Short, ByVal datum1 As Date, Optional ByVal DobavljacPrviSifra As String = "", Optional ByVal ForceBarKod As Boolean = False, Optional ByVal ForcePaketno As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            Dim StPoruka As String = ""
            Dim x As Integer
            Dim ART As New classArtikal
            Dim par As New classPartneri
            Dim ds As New DataTable

            ' The client signs in with the global auto-login credentials, and its endpoint is
            ' resolved by the service name "CloudRM".
            Dim CRM As New CloudRMClient

            CRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CRM.ClientCredentials.UserName.Password = gAutoLoginPassword
            CRM.Endpoint.Address = New EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM"))
            If gK > 3 Then
                myGK = 3
            Else
                myGK = gK
            End If

            Try

                ' Modes 0 and 2 call the same detailed service method; mode 2 is reshaped further
                ' below. Any other value leaves ds as an empty table, so the report binds no rows.
                If isZbirno = 0 Then
                    ds = CRM.PrintNarudzbaDOB(modConstants.gFirmaGUID, ZagID, xSortBy, StPoruka).Tables(0).Copy
                ElseIf isZbirno = 1 Then
                    ds = CRM.PrintNarudzbaDOB_Zbrino(modConstants.gFirmaGUID, ZagID, xSortBy, StPoruka).Tables(0).Copy
                ElseIf isZbirno = 2 Then
                    ds = CRM.PrintNarudzbaDOB(modConstants.gFirmaGUID, ZagID, xSortBy, StPoruka).Tables(0).Copy
                End If
                CRM.Close()
            Catch ex As Exception
                ' On failure the channel is aborted rather than closed, and the message shows
                ' StPoruka with the exception text. The constructor then returns with the
                ' designer's default captions.
                CRM.Abort()
                GlobalServiceMessage("RMNarudzbaDOB", StPoruka & " " & ex.Message)
                Exit Sub
            End Try

            For x = 0 To ds.Rows.Count - 1
                ' For a row with an entered barcode, the name gets the unit and that barcode's
                ' description appended, e.g. "Screw" becomes "Screw (kom)  " followed by the
                ' description.
                If NullToPrazno(ds.Rows(x)("RMS_UNESENIBARKOD")) <> "" Then
                    ART = New classArtikal(ds.Rows(x)("RMS_SIFRA"))
                    ds.Rows(x)("ART_NAZIV") = ds.Rows(x)("ART_NAZIV") & " (" & ds.Rows(x)("ART_JM") & ")  " & ART.BarKodovi(ds.Rows(x)("RMS_UNESENIBARKOD")).BarKodOpis
                    ART.Dispose()
                End If
                ' In summary mode the catalog number is prefixed with the article code on its own
                ' line. When a first-supplier code is given, its partner data overwrites the
                ' supplier columns of every row.
                If isZbirno = 1 Then
                    ds.Rows(x)("ART_KATBR") = ds.Rows(x)("RMS_SIFRA") & vbNewLine & ds.Rows(x)("ART_KATBR")
                    ds.Rows(x)("ART_NAZIV") = ds.Rows(x)("ART_NAZIV") & vbNewLine & ds.Rows(x)("RMS_DODATNIOPIS")

                    If DobavljacPrviSifra <> "" Then
                        par = New classPartneri(DobavljacPrviSifra)
                        ds.Rows(x)("P_NAZIV") = par.Naziv
                        ds.Rows(x)("P_JIB") = par.JIB
                        ds.Rows(x)("P_ULICA") = par.Ulica
                        ds.Rows(x)("P_ZIP") = par.Zip
                        ds.Rows(x)("PARTNERGRAD") = par.GradIme
                        ds.Rows(x)("P_TEL") = par.Tel
                        ds.Rows(x)("P_FAX") = par.Fax
                        par.Dispose()
                    End If

                End If
                ' Mode 10 converts quantities to volume, e.g. 4 units at volume 0.5 become 2.
                If saDetalji = 10 Then ' kad radi Narudzbe DOBAVljaču u m3 m3 in= pakovanje * kol
                    ART = New classArtikal(ds.Rows(x)("RMS_SIFRA"))
                    ds.Rows(x)("RMS_POS_UDIOZAVODA") = ds.Rows(x)("RMS_POS_UDIOZAVODA") * ART.Zapremina
                    ds.Rows(x)("RMS_IZLAZ") = ds.Rows(x)("RMS_IZLAZ") * ART.Zapremina
                    ART.Dispose()
                End If
                ' Modes 21 and 211 replace the name with the additional description and the unit.
                ' Mode 211 also shows the article code in the barcode column, and its header is
                ' relabelled further down.
                If saDetalji = 21 Or saDetalji = 211 Then
                    ds.Rows(x)("ART_NAZIV") = ds.Rows(x)("RMS_DODATNIOPIS") & " | " & ds.Rows(x)("ART_JM")
                    If saDetalji = 211 Then
                        ds.Rows(x)("RMS_UNESENIBARKOD") = ds.Rows(x)("RMS_SIFRA")
                    End If
                End If
            Next x
            ds.AcceptChanges()

            If isZbirno = 2 Then ' paketi - za Ugovor (samo pakete)
                ' The loop runs backwards so that RemoveAt does not shift rows not yet visited.
                ' Rows with RMS_ZAVISNI_NIV 0 are dropped, and the rest show that value as the
                ' quantity.
                For x = ds.Rows.Count - 1 To 0 Step -1
                    If ds.Rows(x)("RMS_ZAVISNI_NIV") = 0 Then
                        ds.Rows.RemoveAt(x)
                    Else
                        ds.Rows(x)("RMS_IZLAZ") = ds.Rows(x)("RMS_ZAVISNI_NIV")
                    End If
                Next x
            End If
            ds.AcceptChanges()
            If ForceBarKod Then
                Dim BK As classArtikalBarkodovi
                For x = 0 To ds.Rows.Count - 1
                    ' Only rows without a barcode get the article's first barcode; existing
                    ' barcodes are kept.
                    If NullToPrazno(ds.Rows(x)("RMS_UNESENIBARKOD")) = "" Then
                        BK = New classArtikalBarkodovi(ds.Rows(x)("RMS_SIFRA"))
                        ds.Rows(x)("RMS_UNESENIBARKOD") = BK.DajPrviBarKod_LINQ
                        BK.Dispose()
                    End If
                Next
                ds.AcceptChanges()
            End If

            If ForcePaketno Then
                Dim art1 As classArtikal
                For x = 0 To ds.Rows.Count - 1
                    art1 = New classArtikal(ds.Rows(x)("RMS_SIFRA"))
                    ' A package size of 0 is treated as 1 to avoid division by zero, e.g. 24 units
                    ' with size 12 give 2. This runs after the mode 10 conversion, so volumes are
                    ' divided as well.
                    If art1.Pakovanje = 0 Then art1.Pakovanje = 1
                    ds.Rows(x)("RMS_POS_UDIOZAVODA") = ds.Rows(x)("RMS_POS_UDIOZAVODA") / art1.Pakovanje
                    ds.Rows(x)("RMS_IZLAZ") = ds.Rows(x)("RMS_IZLAZ") / art1.Pakovanje
                    art1.Dispose()
                Next
                ds.AcceptChanges()
                lblPaketi.Text = "Paketne količine"
            Else
                lblPaketi.Text = ""
            End If

            lblDOK.Text = DokNaslov
            lblRBR.Text = LR(481) ' RB
            ' The licence check chooses between two caption sets. The licensed layout shows the
            ' net value field, hides the quantity sums and widens XrLabel15.
            If ImaLicencuZENDELOR() Then
                lblKatBr.Text = LR(181) & "/ACC code"
                lblBrojUgovora.Text = "Broj ugovora:"
                lblDatUgovora.Text = "Datum ugovora:"
                fldNV.Visible = True
                fldSumNV.Visible = True
                fldValuta.Visible = False
                lblValuta.Text = LR(709)  ' Neto vred
                sumNaruceno.Visible = False
                sumIsporuceno.Visible = False
                XrLabel15.SizeF = New System.Drawing.SizeF(747, 23)
            Else
                lblKatBr.Text = LR(340) ' Kat.br.
                lblBrojUgovora.Text = LR(369) & ":"  ' Broj ugovora
                lblDatUgovora.Text = LR(261) & ":" ' Datum ugovora
                lblValuta.Text = LR(710) ' Valuta
                fldSumNV.Visible = True
            End If

            lblDatum.Text = LR(261) ' Datum
            lblBarKod.Text = LR(339) ' BarKod
            lblNaziv.Text = LR(336) ' Naziv
            lblnaruceno.Text = LR(1178) ' Naruceno
            lblIsporuceno.Text = LR(1179) ' Isporuceno
            lblCijena.Text = LR(922) ' Iznos
            lblDobavljac.Text = LR(497) & ":" ' Dobavljač
            lblNarucilac.Text = LR(1190) & ":" ' Naručilac
            lblPotpis1.Text = LR(1191) ' Potpisnici

            lblZaSkladiste.Text = LR(1040) & ":" ' Za skladište -->dodano u vezi Narudzbe DOBAVLJAČU - l.13
            lblUgovor.Text = LR(2401) & ":" ' - Ugovor --> za narudzbu dobavljaču
            ' Sets the footer before the firm's own details are written into the buyer block.
            FixedResursi()
            lblNar1.Text = GetFirma.FirmaIme
            lblNar2.Text = GetFirma.JIB
            lblNar3.Text = GetFirma.Adresa
            lblnar4.Text = GetFirma.ZIP & " " & GetFirma.GradIme
            lblNar5.Text = GetFirma.DrzavaIme
            lblNar6.Text = "Tel:" & GetFirma.Tel & " Fax:" & GetFirma.Fax
            lblNar7.Text = "Email:" & GetFirma.Email
            ' Clearing first leaves the prepared table as the only table in the report's data
            ' source.
            RmIzvjestaji1.Tables.Clear()
            ds.TableName = "RobnoTablica"
            RmIzvjestaji1.Tables.Add(ds)
            ds.Dispose()

            ' Quantities use gK decimals and amounts use gZ, e.g. gK 2 gives "{0:n2}".
            fldNaruceno.DataBindings(0).FormatString = "{0:n" & gK & "}"
            fldPotvrdjeno.DataBindings(0).FormatString = "{0:n" & gK & "}"
            fldCijena.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            ' The detail band is made visible for every detail mode except 0, 21 and 211.
            If saDetalji <> 0 And saDetalji <> 21 And saDetalji <> 211 Then Detail1.Visible = True

            If isZbirno = 2 Then
                lblIsporuceno.Text = LR(3035) ' Potrošeno
                lblDOK.Text = LR(3036).ToUpper ' Pakovanje
            End If
            lblDatumNarudzbe.Text = FormatDateTime(datum1, DateFormat.ShortDate)

            ' The GHSKLAD group header is removed unless summary mode is used.
            If isZbirno <> 1 Then
                Me.Bands.Remove(GHSKLAD)
            End If

            If saDetalji = 211 Then
                lblBarKod.Text = LR(181) ' Kat br. -->SifraRobe
            End If

        Catch ex As Exception
            ' Any error is shown as the report title instead of being thrown, so the report still
            ' opens.
            lblDOK.Text = ex.ToString
        End Try

    End Sub

    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub
End Class
