' Runs the main ribbon's basic menu: leaving the program, switching company, opening company-level
' forms, and the full sequence that starts work in a company. A company switch closes every MDI
' child, logs the machine out, stops the online/offline timer, disposes company settings, resets
' every code-list cache through OcistiSavCacheKodPromjeneFirme and stops the sync thread. Only
' after all of that does it call PrijavaUFirmu, so that method runs both at startup and after each
' switch. Most menu handlers open their form as an MDI child only when gOnlineOffLine is OnLine
' and otherwise call OpcijaNijeDostupnaUOffLine. The company background image is cached as a
' GUID-named PNG in the user's Documents folder, and BackGroundSlika and OsvjeziSlike share that
' file.
Partial Public Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Osnovni Izbornik"

    Private Sub OsnovniIzlaz_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles OsnovniIzlaz.ItemClick
        ' Closing the MDI parent also closes every open MDI child form with it.
        Me.Close()
    End Sub

    Private Sub OsnovniPromjenaFirme_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles OsnovniPromjenaFirme.ItemClick
        SetHourGlass(True)
        Dim f As DevExpress.XtraEditors.XtraForm

        ' All child forms are closed before the caches are cleared below, so no open form is left
        ' showing the old company's lists.
        For Each f In Me.MdiChildren
            f.Close()
        Next
        ' Runs before the company-choice dialog in PrijavaUFirmu, while the company being left is
        ' still the current one.
        OdLogujMasinu()

        ' ZAUSTAVLJAMO TIMER NA OFFLINEONLINE
        cOnLineOffLine.ZaustaviTajmer()


        ' FirmaSettings is disposed here; PrijavaUFirmu calls LoadFirmaSettings later in its
        ' sequence.
        FirmaSettings.Dispose()
        OcistiSavCacheKodPromjeneFirme()

        ' Abort sits in a Try with an empty Catch, so a thread reference that is Nothing
        ' (NullReferenceException) or any other failure does not stop the switch.
        Try
            Me.SyncOnLineOffLineThread.Abort()
        Catch ex As Exception
        End Try

        ' Repeats the whole start sequence, including the company choice and a new login.
        PrijavaUFirmu()
    End Sub

    ''' <summary>
    ''' The start of work in a company, at the program's start and after a company switch: company
    ''' choice, login, licence, code lists, rights, login check, online/offline sync, settings,
    ''' fiscal devices, POS and ribbon items.
    ''' </summary>
    Friend Sub PrijavaUFirmu()
        Dim result As Short

        ' ShowDialog is modal, so nothing below runs until the choice dialog closes; Using
        ' disposes it afterwards.
        Using IzborFirmiForm As New IzborFirmiForm
            IzborFirmiForm.ShowDialog()
        End Using
        Me.RibonAplikacije.ApplicationCaption = gNaslovMainForme

        result = AppLogin(gAutoLoginKorisnik, gAutoLoginPassword, gKoristeSeKarticeZaLogin, gFirmaGUID, "-1")

        ' AppLogin's code decides the path: 2 carries on, while 1 and 0 show an error carrying
        ' that number and stop the program. Any other value also carries on like 2.
        If result = 2 Then
        ElseIf result = 1 Then
            ErrorMessage("1. Došlo je do greške prilikom prijave na lorneTra Cloud!")
            ' End stops the process at once, so nothing after it in this method runs even though
            ' Application.Exit alone would return here.
            Application.Exit()
            End
        ElseIf result = 0 Then
            ErrorMessage("0. Došlo je do greške prilikom prijave na lorneTra Cloud!")
            Application.Exit()
            End
        End If

        ' The licence is set with the offline flag from
        ' System.Web.ClientServices.ConnectivityStatus.IsOffline.
        PostaviLicencu(System.Web.ClientServices.ConnectivityStatus.IsOffline)
        OsvjeziMojaFirma(gFirmaGUID)

        ' The progress form is an MDI child of this form. Every label change is followed by
        ' Refresh because the loads below run on the UI thread, which would otherwise not repaint
        ' until the whole sequence ends.
        fConnect = New ConnectForm(10)

        fConnect.MdiParent = Me
        fConnect.Show()
        fConnect.Refresh()
        fConnect.lbl1.Text = "Osvježavanje u toku..."
        fConnect.lbl1.Refresh()
        fConnect.lblSifrarnici.Text = "Drzave..."
        fConnect.lblSifrarnici.Refresh()

        ' Code lists load one after another on this thread. Some labels cover several calls:
        ' articles load together with barcodes, warehouses with user rights, POS, print groups and
        ' promotions, and tariffs with customs tariffs and costs.
        QueueDrzave(0)
        fConnect.lblSifrarnici.Text = "Kantoni..."
        fConnect.lblSifrarnici.Refresh()
        QueueKantoni(0)
        fConnect.lblSifrarnici.Text = "Gradovi..."
        fConnect.lblSifrarnici.Refresh()
        QueueGradovi(0)
        fConnect.lblSifrarnici.Text = "Kontni plan..."
        fConnect.lblSifrarnici.Refresh()
        QueueKonta(3)
        fConnect.lblSifrarnici.Text = "Kursne liste..."
        fConnect.lblSifrarnici.Refresh()
        QueueKursnaLista(0)
        fConnect.lblSifrarnici.Text = "Obračunske Jedinice..."
        fConnect.lblSifrarnici.Refresh()
        QueueObrJed(0)
        fConnect.lblSifrarnici.Text = "Načini plaćanja..."
        fConnect.lblSifrarnici.Refresh()
        QueueNaciniPlacanja(0)
        fConnect.lblSifrarnici.Text = "Partneri..."
        fConnect.lblSifrarnici.Refresh()
        QueuePartneri(3)
        fConnect.lblSifrarnici.Text = "Poslovne politike..."
        fConnect.lblSifrarnici.Refresh()
        QueuePolitike_Stream(0)
        fConnect.lblSifrarnici.Text = "Grupe artikala..."
        fConnect.lblSifrarnici.Refresh()
        QueueGrupeArtikala(3)
        fConnect.lblSifrarnici.Text = "Artikli..."
        fConnect.lblSifrarnici.Refresh()
        QueueArtikli(3)
        QueueArtikalBarkodovi(3)
        fConnect.lblSifrarnici.Text = "Skladišta i prodavnice..."
        fConnect.lblSifrarnici.Refresh()
        QueueSklad(3)
        QueueSkladUserRights(3)
        QueueSkladPOS(3)
        QueueSkladKasaGrupaPrint(0)
        QueueSkladAkcije(0)
        fConnect.lblSifrarnici.Text = "Cijene..."
        fConnect.lblSifrarnici.Refresh()
        QueueSkladCijene_Stream(3)
        fConnect.lblSifrarnici.Text = "Napomene..."
        fConnect.lblSifrarnici.Refresh()
        QueueNapomene(0)
        fConnect.lblSifrarnici.Text = "Vrste naloga..."
        fConnect.lblSifrarnici.Refresh()
        QueueVrsteNaloga(0)
        fConnect.lblSifrarnici.Text = "Opisi knjiženja..."
        fConnect.lblSifrarnici.Refresh()
        QueueOpisi(0)
        fConnect.lblSifrarnici.Text = "Šeme knjiženja..."
        fConnect.lblSifrarnici.Refresh()
        QueueSchema(0)
        fConnect.lblSifrarnici.Text = "Tarife i Troškovi..."
        fConnect.lblSifrarnici.Refresh()
        QueueTarife(0)
        QueueCarinskeTarife(3)
        QueueTroskovi(0)
        ' The progress form is closed only after every load call has returned.
        fConnect.Close()
        ' Hotel defaults load only when GL_HOTEL is above 0. Otherwise the hotel object and
        ' warehouse ids are emptied, so after a switch no values remain from the previous company.
        If GL_HOTEL > 0 Then
            GetHotelDefaults("")
        Else
            gHotel_ObjekatID = ""
            gHotel_SkladisteID = ""
        End If

        ' Menu rights and function rights are applied first. Licence rights follow when online,
        ' and a separate offline rights set is used when offline.
        BackGroundSlika()
        DefinicijaPravaPoMenijima()
        DefinicijaPravaPoFunkciji()
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            DefinicijaPravaPoLicenci()
        Else
            DefinicijaPravaUOffLineNacinu()
        End If
        ' mColUsers is disposed only after all rights methods above have run.
        mColUsers.Dispose()

        ' A 100 ms pause follows each RefreshTestServiceStart call.
        RefreshTestServiceStart()
        System.Threading.Thread.Sleep(100)
        ' The logged-in check runs online only. If MoguLiDodatiRekord returns 1, the list of
        ' logged-in users is shown modally and the check runs again. For example, 1 then 0 carries
        ' on, while 1 then 1 ends the process. A result of -1 shows a message and ends the
        ' process, and any other value carries on.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim MogucLog As Integer
            MogucLog = MoguLiDodatiRekord()
            If MogucLog = 1 Then
                Using fLog As New SpisakLogovanihForm 'ispis spiska logiranih korisnika
                    fLog.myPosiljalac = 0
                    fLog.ShowDialog(Me)
                End Using

                MogucLog = MoguLiDodatiRekord()
                If MogucLog = 1 Then
                    End
                End If

            ElseIf MogucLog = -1 Then
                MsgBox("Ne radi servis logovanja!")
                End
            End If
        End If

        PrikazivanjeToDoProzora()
        RefreshTestServiceStart()
        System.Threading.Thread.Sleep(100)

        InicijalizacijaOnLineOffLine()

        ' Manual closing for customers and suppliers is disabled when the company closes items
        ' chronologically and enabled otherwise.
        If GetFirma.ZatvaranjeHronoloski Then
            gkKupciRucnoZatvaranje.Enabled = False
            gkDobavljaciRucnoZatvaranje.Enabled = False
        Else
            gkKupciRucnoZatvaranje.Enabled = True
            gkDobavljaciRucnoZatvaranje.Enabled = True
        End If

        ' The previous fiscal table is disposed before company settings and fiscal devices are
        ' initialised again.
        If gDTFikalni IsNot Nothing Then
            gDTFikalni.Dispose()
        End If
        LoadFirmaSettings()
        InicijalizacijaFiskalnihUredjaja()

        ' The POS table is emptied, disposed and set to Nothing, so InicijalizacijaPosKase does
        ' not start from the previous company's table.
        If gDTPosKasa IsNot Nothing Then
            gDTPosKasa.Rows.Clear()
            gDTPosKasa.Columns.Clear()
            gDTPosKasa.Dispose()
            gDTPosKasa = Nothing
        End If

        InicijalizacijaPosKase()

        ' Any GL_CRNALISTA above 0 shows the dialog. The value 2 then stops the program, while 1
        ' or other values above 0 carry on.
        If GL_CRNALISTA > 0 Then
            Using f1 As New CrnaListaForm
                f1.ShowDialog(Me)
            End Using
            If GL_CRNALISTA = 2 Then
                Application.Exit()
                End
            End If
        End If

        ' Both IKUL form buttons are shown only when the pump licence is present.
        If ImaLicencuZaPumpe() Then
            btnVPIKULObrazac.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnMPObrazacIKUL.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            btnVPIKULObrazac.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnMPObrazacIKUL.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        ' The export button is enabled for exactly one company identifier. Every other company,
        ' including the second identifier listed, gets it disabled.
        If gFirmaGUID = "f5827b051f7f4bcbb45df5f28061534f" Then
            btnExportSymerex2.Enabled = True
        ElseIf gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then
            btnExportSymerex2.Enabled = False
        Else
            btnExportSymerex2.Enabled = False
        End If

        ' Vehicle-service defaults load only when GL_SERVISI is above 0.
        If GL_SERVISI > 0 Then
            GetServisiVozilaDefaults()
        End If

        ' The fiscalisation item follows the licence, while the call-centre item is hidden in both
        ' branches.
        If ImaLicencuFiskalizacija() Then
            ALLFisalizacija.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ALL_CloudCallCentar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            ALLFisalizacija.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ALL_CloudCallCentar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        ' The backup item is hidden at the end of every login, whatever the licence or mode.
        OsnovniBackUp.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub
    ''' <summary>
    ''' Requires online mode and a Sistemski right that is not 0 for the current company. Otherwise
    ''' it shows the localized warning LR(2719, -1) and opens nothing.
    ''' </summary>
    Private Sub OsnovniMojaFirma_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles OsnovniMojaFirma.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
                WarningMessage(LR(2719, -1))
                Exit Sub
            End If
            SetHourGlass(True)
            Dim f As New MojaFirmaForm
            f.MdiParent = Me
            f.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Passes LicnePostavkePromjenaSkinaBack as a callback, so a skin chosen in personal settings
    ''' is applied to the main form.
    ''' </summary>
    Private Sub OsnovniLicnePostavke_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles OsnovniLicnePostavke.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim f As New LicnePostavkeForm
            f.SetSkinCallback = New SetNapomeneDelegat(AddressOf LicnePostavkePromjenaSkinaBack)
            f.MdiParent = Me
            f.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Acts only when the name differs from gSkinIme. It then applies the skin, stores the name in
    ''' gSkinIme and saves it as the "Tema" value under the current user's registry key.
    ''' </summary>
    Private Sub LicnePostavkePromjenaSkinaBack(ByVal nazivnovogSkina As String)
        If nazivnovogSkina <> gSkinIme Then
            DefaultLookAndFeel1.LookAndFeel.SetStyle(DevExpress.LookAndFeel.LookAndFeelStyle.Skin, False, False, nazivnovogSkina)
            gSkinIme = nazivnovogSkina
            ' OpenSubKey returns Nothing when the key does not exist, so SetValue throws and the
            ' empty Catch absorbs it. In that case the skin still applies for this session but is
            ' not saved.
            Dim key2 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", True)
            Try
                key2.SetValue("Tema", gSkinIme)
            Catch ex As Exception
            Finally
                If key2 IsNot Nothing Then key2.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Online only. Unlike the company and log items, no Sistemski right is checked here.
    ''' </summary>
    Private Sub OsnovniAdminManager_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles OsnovniAdminManager.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim f As New AdminManagerForm
            f.MdiParent = Me
            f.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same guard as the company form: online mode and a Sistemski right that is not 0.
    ''' </summary>
    Private Sub OsnovniLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles OsnovniLog.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
                WarningMessage(LR(2719, -1))
                Exit Sub
            End If
            SetHourGlass(True)
            Dim f As New EventlogForm
            f.MdiParent = Me
            f.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    Private Sub OsnovniBackUp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles OsnovniBackUp.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim f As New BackUpForm
            f.MdiParent = Me
            f.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Every cache follows the same pattern: its _Constructed flag is set to False whether or not
    ''' the cache exists, then an existing cache is cleared and disposed. The variable itself is not
    ''' set to Nothing.
    ''' </summary>
    Private Sub OcistiSavCacheKodPromjeneFirme()

        'TROSKOVI
        cacheTroskovi_Constructed = False
        If Not cacheTroskovi Is Nothing Then
            cacheTroskovi.Clear()
            cacheTroskovi.Dispose()
        End If

        'SITNI
        cacheSitni_Constructed = False
        If Not cacheSitni Is Nothing Then
            cacheSitni.Clear()
            cacheSitni.Dispose()
        End If

        'NOM GRUPE
        cacheNOMGrupe_Constructed = False
        If Not cacheNOMGrupe Is Nothing Then
            cacheNOMGrupe.Clear()
            cacheNOMGrupe.Dispose()
        End If


        'SS SIFRARNIK
        cacheStalna_Constructed = False
        If Not cacheStalna Is Nothing Then
            cacheStalna.Clear()
            cacheStalna.Dispose()
        End If


        'GRUPE ARTIKALA
        cacheGrupeArtikala_Constructed = False
        If Not cacheGrupeArtikala Is Nothing Then
            cacheGrupeArtikala.Clear()
            cacheGrupeArtikala.Dispose()
        End If

        'ARTIKAL BARKODOVI
        cacheArtikalBarkodovi_Constructed = False
        If Not cacheArtikalBarkodovi Is Nothing Then
            cacheArtikalBarkodovi.Clear()
            cacheArtikalBarkodovi.Dispose()
        End If

        'ARTIKLI
        cacheArtikli_Constructed = False
        If Not cacheArtikli Is Nothing Then
            cacheArtikli.Clear()
            cacheArtikli.Dispose()
        End If

        'DRZAVE
        cacheDrzave_Constructed = False
        If Not cacheDrzave Is Nothing Then
            cacheDrzave.Clear()
            cacheDrzave.Dispose()
        End If
        ' The county and city caches are reset in the same block as the country cache.
        cacheKantoni_Constructed = False
        If Not cacheKantoni Is Nothing Then
            cacheKantoni.Clear()
            cacheKantoni.Dispose()
        End If
        cacheGradovi_Constructed = False
        If Not cacheGradovi Is Nothing Then
            cacheGradovi.Clear()
            cacheGradovi.Dispose()
        End If

        'KONTA
        cacheKonta_Constructed = False
        If Not cacheKonta Is Nothing Then
            cacheKonta.Clear()
            cacheKonta.Dispose()
        End If


        'KURSNA LISTA
        cacheKursnaLista_Constructed = False
        If Not cacheKursnaLista Is Nothing Then
            cacheKursnaLista.Clear()
            cacheKursnaLista.Dispose()
        End If

        'NAČINI PLAĆANJA
        cacheNaciniPlacanja_Constructed = False
        If Not cacheNaciniPlacanja Is Nothing Then
            cacheNaciniPlacanja.Clear()
            cacheNaciniPlacanja.Dispose()
        End If

        'NAPOMENE
        cacheNapomene_Constructed = False
        If Not cacheNapomene Is Nothing Then
            cacheNapomene.Clear()
            cacheNapomene.Dispose()
        End If

        'OBRAČUNSKE JEDINICE
        cacheObrJed_Constructed = False
        If Not cacheObrJed Is Nothing Then
            cacheObrJed.Clear()
            cacheObrJed.Dispose()
        End If

        'OPISI KNJIZENJA
        cacheOpisi_Constructed = False
        If Not cacheOpisi Is Nothing Then
            cacheOpisi.Clear()
            cacheOpisi.Dispose()
        End If

        'PARTNERI
        cachePartneri_Constructed = False
        If Not cachePartneri Is Nothing Then
            cachePartneri.Clear()
            cachePartneri.Dispose()
        End If

        'POLITIKE
        cachePolitike_Constructed = False
        If Not cachePolitike Is Nothing Then
            cachePolitike.Clear()
            cachePolitike.Dispose()
        End If

        'SCHEMA - šeme knjiženja
        cacheSchema_Constructed = False
        If Not cacheSchema Is Nothing Then
            cacheSchema.Clear()
            cacheSchema.Dispose()
        End If


        'SKLAD JE PRVI
        cacheSkladUserRights_Constructed = False
        If Not cacheSkladUserRights Is Nothing Then
            cacheSkladUserRights.Clear()
            cacheSkladUserRights.Dispose()
        End If

        'TARIFE I TROŠKOVI
        cacheTarife_Constructed = False
        If Not cacheTarife Is Nothing Then
            cacheTarife.Clear()
            cacheTarife.Dispose()
        End If

        'CarinskeTarife
        cacheCARINSKETarife_Constructed = False
        If Not cacheCarinskeTarife Is Nothing Then
            cacheCarinskeTarife.Clear()
            cacheCarinskeTarife.Dispose()
        End If

        'VRSTE NALOGA
        cacheVrsteNaloga_Constructed = False
        If Not cacheVrsteNaloga Is Nothing Then
            cacheVrsteNaloga.Clear()
            cacheVrsteNaloga.Dispose()
        End If

        'SKLADISTA
        cacheSklad_Constructed = False
        If Not cacheSklad Is Nothing Then
            cacheSklad.Clear()
            cacheSklad.Dispose()
        End If

        'AKCIJE - KASE
        cacheSkladAkcije_Constructed = False
        If Not cacheSkladAkcije Is Nothing Then
            cacheSkladAkcije.Clear()
            cacheSkladAkcije.Dispose()
        End If


        'GRUPE PRINTERA - KASE
        cacheSkladKasaGrupaPrint_Constructed = False
        If Not cacheSkladKasaGrupaPrint Is Nothing Then
            cacheSkladKasaGrupaPrint.Clear()
            cacheSkladKasaGrupaPrint.Dispose()
        End If

        'POS - KASE
        cacheSkladPOS_Constructed = False
        If Not cacheSkladPOS Is Nothing Then
            cacheSkladPOS.Clear()
            cacheSkladPOS.Dispose()
        End If

        'CIJENE
        cacheSkladCijene_Constructed = False
        If Not cacheSkladCijene Is Nothing Then
            cacheSkladCijene.Clear()
            cacheSkladCijene.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Picks the main form background from the per-company cache file in Documents, a download, or
    ''' the built-in resource.
    ''' </summary>
    Private Sub BackGroundSlika()
        Dim slika() As Byte
        Dim dokumentiPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If Not dokumentiPath.EndsWith(System.IO.Path.DirectorySeparatorChar) Then dokumentiPath += System.IO.Path.DirectorySeparatorChar

        Try
            If System.IO.File.Exists(dokumentiPath & gFirmaGUID & ".png") Then
                Dim fi As System.IO.FileInfo = New System.IO.FileInfo(dokumentiPath & gFirmaGUID & ".png")
                ' DateDiff counts days since the file was last written. For example, a file 5 days
                ' old gives 5 > 3, so a background refresh starts and the file is not loaded in
                ' this branch. A 2-day-old file is loaded directly.
                If DateDiff(DateInterval.Day, fi.LastWriteTime, Now) > 3 Then
                    Dim d As OsvjeziDelegate = AddressOf OsvjeziSlike
                    ' BeginInvoke runs OsvjeziSlike on a thread-pool thread. The callback calls
                    ' EndInvoke so an exception from that thread is observed, and the empty Catch
                    ' discards it.
                    d.BeginInvoke(Sub(ar)
                                      Try
                                          d.EndInvoke(ar)
                                      Catch ex2 As Exception
                                      End Try
                                  End Sub, Nothing)
                Else
                    ' The image is read from a copy in memory, so the file is not kept open.
                    Me.BackgroundImage = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dokumentiPath & gFirmaGUID & ".png")))
                End If
            Else
                ' With no cached file, an online start downloads the image, writes it as the cache
                ' file and shows it. Offline, or when the download returns Nothing, the built-in
                ' image is used.
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    slika = DownloadDocument("Firma/bg.png")
                    If Not slika Is Nothing Then
                        Dim fs As System.IO.FileStream = System.IO.File.Create(dokumentiPath & gFirmaGUID & ".png")
                        fs.Write(slika, 0, slika.Length)
                        fs.Flush()
                        fs.Close()
                        ' Image.FromFile keeps the file locked while the image is in use, unlike
                        ' the in-memory read used in the fresh-file branch.
                        Me.BackgroundImage = Image.FromFile(dokumentiPath & gFirmaGUID & ".png")
                    Else
                        Me.BackgroundImage = My.Resources.LineWin2561
                    End If
                Else
                    Me.BackgroundImage = My.Resources.LineWin2561
                End If
            End If
        Catch ex As System.IO.FileNotFoundException
            ' After FileNotFoundException, a downloaded image is shown straight from memory
            ' without being written. If the download returns Nothing, bg.png from the application
            ' folder is tried, and if that file is missing too the background stays unchanged.
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                slika = DownloadDocument("Firma/bg.png")
                If slika Is Nothing Then
                    Try
                        Me.BackgroundImage = Image.FromFile(My.Application.Info.DirectoryPath & "\bg.png")
                    Catch exc As System.IO.FileNotFoundException
                    End Try
                Else
                    Me.BackgroundImage = Image.FromStream(New System.IO.MemoryStream(slika))
                End If
            Else
                Me.BackgroundImage = My.Resources.LineWin2561
            End If
        Catch ex As Exception
            ' For any other exception, online mode downloads and rewrites the cache file, and
            ' offline mode falls back to the built-in image.
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                slika = DownloadDocument("Firma/bg.png")
                If Not slika Is Nothing Then
                    Dim fs As System.IO.FileStream = System.IO.File.Create(dokumentiPath & gFirmaGUID & ".png")
                    fs.Write(slika, 0, slika.Length)
                    fs.Flush()
                    fs.Close()
                    Me.BackgroundImage = Image.FromFile(dokumentiPath & gFirmaGUID & ".png")
                Else
                    Me.BackgroundImage = My.Resources.LineWin2561
                End If
            Else
                Me.BackgroundImage = My.Resources.LineWin2561
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs off the UI thread and does nothing when offline. It refreshes the background file, then
    ''' the header and footer images.
    ''' </summary>
    Private Sub OsvjeziSlike()
        Dim dokumentiPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If Not dokumentiPath.EndsWith(System.IO.Path.DirectorySeparatorChar) Then dokumentiPath += System.IO.Path.DirectorySeparatorChar

        Dim slika() As Byte

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            slika = DownloadDocument("Firma/bg.png")
            If Not slika Is Nothing Then
                Dim fs As System.IO.FileStream = System.IO.File.Create(dokumentiPath & gFirmaGUID & ".png")
                fs.Write(slika, 0, slika.Length)
                fs.Flush()
                fs.Close()
                ' The image is loaded on the worker thread but assigned through Me.BeginInvoke,
                ' because the form's properties must be set on the UI thread.
                Dim img As Image = Image.FromFile(dokumentiPath & gFirmaGUID & ".png")
                Me.BeginInvoke(New MethodInvoker(Sub() Me.BackgroundImage = img))
            End If

            slika = Nothing
            ' Header and footer each have their own Try, so a failed header download does not stop
            ' the footer download.
            Try
                slika = DownloadDocument("Firma/Header" & GetFirma.ImageExtenzija)
                If Not slika Is Nothing Then
                    ' The name is the first 10 characters of gFirmaGUID, then "_H" and the company
                    ' image extension. A GUID shorter than 10 characters makes Substring throw,
                    ' and the surrounding Catch absorbs it.
                    Dim fs As System.IO.FileStream = System.IO.File.Create(dokumentiPath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija)
                    fs.Write(slika, 0, slika.Length)
                    fs.Flush()
                    fs.Close()
                End If
            Catch ex3 As Exception
            End Try

            slika = Nothing
            Try
                slika = DownloadDocument("Firma/Footer" & GetFirma.ImageExtenzija)
                If Not slika Is Nothing Then
                    ' Footer files use the same 10-character prefix with "_F" and the company
                    ' image extension.
                    Dim fs As System.IO.FileStream = System.IO.File.Create(dokumentiPath & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma.ImageExtenzija)
                    fs.Write(slika, 0, slika.Length)
                    fs.Flush()
                    fs.Close()
                End If
            Catch ex4 As Exception
            End Try

        End If
    End Sub

End Class
