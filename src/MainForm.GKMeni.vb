' Builds the ribbon's language selector, handles switching the language, and maps the
' general-ledger ribbon commands to the child windows they open inside this MDI form. The language
' items are created at run time with ids 16 to 21. The click handler maps the pressed item's id
' back to a gLanguage value, calls RefreshColJezici and Resursi, and writes the choice to the
' current user's registry. myTrenutniJezikName is the state the two methods share: the builder
' records which item starts checked, and the handler unchecks that item before recording the new
' one. Most other handlers check gOnlineOffLine, show the wait cursor, create a form, set its
' numeric mode fields and show it as an MDI child; when offline they call
' OpcijaNijeDostupnaUOffLine instead.
Imports Microsoft.Win32
Imports SplashScreen
Imports DevExpress.Images
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.IdentityModel.Tokens
Imports DevExpress
Imports DevExpress.Utils.Svg
Imports Microsoft.PointOfService
Imports DevExpress.XtraBars

Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Creates six check items in one pass and assigns each to the shared Jeziki field in turn, so
    ''' after the loop that field holds only the last item (Turkce). The items remain reachable by
    ''' Name through RibonAplikacije.Items. This must run before any language click, because
    ''' Jeziki_ItemClick looks up the item whose name is stored in myTrenutniJezikName.
    ''' </summary>
    Private Sub PostaviJezikeUMeniju()
        Dim i As Integer = 0
        ' BeginInit and EndInit bracket the whole loop, so the ribbon takes in the six additions
        ' as one initialization block rather than one at a time.
        RibonAplikacije.BeginInit()
        ' The loop index only chooses the Case below, and each index has a fixed caption, Id and
        ' Name. Ids 16 to 21 must stay equal to the Case values in Jeziki_ItemClick, which
        ' identifies the pressed item by ItemId alone.
        For i = 1 To 6
            Jeziki = New DevExpress.XtraBars.BarCheckItem
            ' All six items share this one handler, which tells them apart by their Id.
            AddHandler Jeziki.ItemClick, AddressOf Jeziki_ItemClick
            Select Case i
                Case 1
                    Jeziki.Caption = "Bosanski"
                    Jeziki.Id = 16
                    Jeziki.Name = "BosanskiJezik"
                Case 2
                    Jeziki.Caption = "Hrvatski"
                    Jeziki.Id = 17
                    Jeziki.Name = "HrvatskiJezik"
                Case 3
                    Jeziki.Caption = "English"
                    Jeziki.Id = 18
                    Jeziki.Name = "EnglishJezik"
                Case 4
                    Jeziki.Caption = "Srpski"
                    Jeziki.Id = 19
                    Jeziki.Name = "SrpskiSCGJezik"
                Case 5
                    Jeziki.Caption = "SrpskiBiH"
                    Jeziki.Id = 20
                    Jeziki.Name = "SrpskiBiHJezik"
                Case 6
                    Jeziki.Caption = "Turkce"
                    Jeziki.Id = 21
                    Jeziki.Name = "TurkceJezik"
            End Select
            Jeziki.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Jeziki.Enabled = True
            Jeziki.Width = 200
            ' gLanguage stores "SrpskiSCG" for the item captioned "Srpski", so that one value gets
            ' its own test. Every other item is checked when its caption equals gLanguage exactly.
            ' Example: gLanguage = "SrpskiBiH" checks only the fifth item and sets
            ' myTrenutniJezikName to "SrpskiBiHJezik". If gLanguage matches no caption, no item is
            ' checked and myTrenutniJezikName keeps its earlier value.
            If gLanguage = "SrpskiSCG" Then
                If Jeziki.Caption = "Srpski" Then
                    Jeziki.Checked = True
                    myTrenutniJezikName = Jeziki.Name
                Else
                    Jeziki.Checked = False
                End If
            Else
                If Jeziki.Caption = gLanguage Then
                    Jeziki.Checked = True
                    myTrenutniJezikName = Jeziki.Name
                Else
                    Jeziki.Checked = False
                End If
            End If
            ' The item must be in the ribbon's Items collection so the click handler can find it
            ' by Name. The LinkPersistInfo entry then places it in the OsnovniIzborJezika menu, in
            ' the order the items are created.
            RibonAplikacije.Items.AddRange(New DevExpress.XtraBars.BarItem() {Jeziki})
            OsnovniIzborJezika.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Jeziki)})
        Next i

        RibonAplikacije.EndInit()
    End Sub
    ''' <summary>
    ''' Takes the pressed link from sender, which must be the ribbon's RibbonBarManager; the CType
    ''' fails at run time for any other sender. The e argument is not used.
    ''' </summary>
    Private Sub Jeziki_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim Menu As DevExpress.XtraBars.BarItemLink = CType(CType(sender, DevExpress.XtraBars.Ribbon.RibbonBarManager).PressedLink, DevExpress.XtraBars.BarItemLink)

        ' Unchecks the previously selected item before the new choice is recorded. This requires
        ' myTrenutniJezikName to name an item added by PostaviJezikeUMeniju. Only the old check is
        ' cleared here; no line in this method sets Checked on the newly pressed item.
        CType(RibonAplikacije.Items.Item(myTrenutniJezikName), DevExpress.XtraBars.BarCheckItem).Checked = False

        ' These ids mirror the ones assigned in PostaviJezikeUMeniju. Id 19 stores "SrpskiSCG",
        ' the value the builder treats specially for the "Srpski" caption. Any other id falls back
        ' to Bosanski, so gLanguage always ends up as one of six values.
        Select Case Menu.ItemId
            Case 16
                gLanguage = "Bosanski"
                myTrenutniJezikName = "BosanskiJezik"
            Case 17
                gLanguage = "Hrvatski"
                myTrenutniJezikName = "HrvatskiJezik"
            Case 18
                gLanguage = "English"
                myTrenutniJezikName = "EnglishJezik"
            Case 19
                gLanguage = "SrpskiSCG"
                myTrenutniJezikName = "SrpskiSCGJezik"
            Case 20
                gLanguage = "SrpskiBiH"
                myTrenutniJezikName = "SrpskiBiHJezik"
            Case 21
                gLanguage = "Turkce"
                myTrenutniJezikName = "TurkceJezik"
            Case Else
                gLanguage = "Bosanski"
                myTrenutniJezikName = "BosanskiJezik"
        End Select
        ' These three calls come only after gLanguage and myTrenutniJezikName have been updated;
        ' Refresh, the last of them, repaints the form.
        RefreshColJezici()
        Resursi()
        Refresh()
        ' Saves the selected language under HKEY_CURRENT_USER. OpenSubKey with writable True
        ' returns Nothing when the key does not exist; in that case nothing is saved and the key
        ' is not created. The value written is the gLanguage string, for example "SrpskiSCG" for
        ' the Srpski item.
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Registry.CurrentUser
        Dim loc As String = "Software\lorneTra\LineWin"
        regKey = regKey.OpenSubKey(loc, True)
        If regKey IsNot Nothing Then
            regKey.SetValue("Language", gLanguage)
            regKey.Close()
        End If
    End Sub
    ''' <summary>
    ''' Shows the to-do window only when gShowTodo is True. One instance is kept in fToDo: the first
    ''' call creates it as an MDI child, and later calls only bring it to the front. While fToDo is
    ''' set, repeated calls never open a second copy.
    ''' </summary>
    Friend Sub PrikazivanjeToDoProzora()
        If gShowTodo = True Then
            If fToDo Is Nothing Then
                fToDo = New ToDoForm
                fToDo.MdiParent = Me
                fToDo.Show()
            Else
                fToDo.BringToFront()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike most entries here, this one does not check gOnlineOffLine, and it keeps a single
    ''' data-entry window. Any window held in fGKDnevni is closed and replaced by a new one, so the
    ''' entry form always starts fresh. The wait cursor is turned on before the close, so it covers
    ''' both closing the old window and creating the new one.
    ''' </summary>
    Private Sub GKUnosPodataka_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKUnosPodataka.ItemClick
        SetHourGlass(True)
        If Not fGKDnevni Is Nothing Then
            fGKDnevni.Close()
        End If
        fGKDnevni = New GKDnevniForm
        fGKDnevni.MdiParent = Me
        fGKDnevni.Show()
    End Sub

    ''' <summary>
    ''' The handlers share a numbering scheme for myPosiljalac: the gkKupci handlers pass 1, the
    ''' gkDobavljaci handlers 2, the gkOstali handlers 3, and the plain konto entries 0. The value
    ''' is set before Show, so it is already in place when the form's Load event runs.
    ''' </summary>
    Private Sub GKKupciBrzaKartica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKKupciBrzaKartica.ItemClick
        ' When offline, this query is not available: OpcijaNijeDostupnaUOffLine is called and no
        ' form is created.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKBrzaKarticaFormA As GKBrzaKarticaForm = New GKBrzaKarticaForm
            GKBrzaKarticaFormA.MdiParent = Me
            GKBrzaKarticaFormA.myPosiljalac = 1
            GKBrzaKarticaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' The GKUpitnaPromet form is opened from four menus. myPosiljalac is 1 here, 2 in
    ''' gkDobavljaciPromet, 3 in gkOstaliPromet and 0 in GKKontaPromet. Each click creates a
    ''' separate instance, so several can be open side by side.
    ''' </summary>
    Private Sub gkKupciPromet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkKupciPromet.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaPrometFormA As GKUpitnaPromet = New GKUpitnaPromet
            GKUpitnaPrometFormA.MdiParent = Me
            GKUpitnaPrometFormA.myPosiljalac = 1
            GKUpitnaPrometFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' GKUpitnaSaldoKonta is opened from six menus, which differ only in myPosiljalac: 1 here, 2
    ''' for gkDobavljaciSaldoKonti, 3 for gkOstaliSaldoKonti, 0 for GKKarticeKonta, 5 for
    ''' GKPartnerKonto and 7 for GKKupacDobavljac.
    ''' </summary>
    Private Sub gkKupciSaldoKonti_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkKupciSaldoKonti.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaSaldoKontaFormA As GKUpitnaSaldoKonta = New GKUpitnaSaldoKonta
            GKUpitnaSaldoKontaFormA.MdiParent = Me
            GKUpitnaSaldoKontaFormA.myPosiljalac = 1
            GKUpitnaSaldoKontaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' GKUpitnaObrJed uses the same scheme: 1 here, 2 and 3 for the other two partner groups, and 0
    ''' from GKObracunskeIzvjestaj.
    ''' </summary>
    Private Sub gkKupciObracunske_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkKupciObracunske.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaObrJedFormA As GKUpitnaObrJed = New GKUpitnaObrJed
            GKUpitnaObrJedFormA.MdiParent = Me
            GKUpitnaObrJedFormA.myPosiljalac = 1
            GKUpitnaObrJedFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' myPosiljalac is set before MdiParent here, while the neighbouring handlers set it after. The
    ''' order of these two assignments does not matter, as long as both come before Show.
    ''' </summary>
    Private Sub gkKupciDospjelaPotrazivanja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkKupciDospjelaPotrazivanja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKZatvaranjeIzvFormA As GKZatvaranjeIzvForm = New GKZatvaranjeIzvForm
            GKZatvaranjeIzvFormA.myPosiljalac = 1
            GKZatvaranjeIzvFormA.MdiParent = Me
            GKZatvaranjeIzvFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' GKZatvaranjeManual is opened only with 1 from this menu and 2 from
    ''' gkDobavljaciRucnoZatvaranje.
    ''' </summary>
    Private Sub gkKupciRucnoZatvaranje_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkKupciRucnoZatvaranje.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKZatvaranjeManualA As GKZatvaranjeManual = New GKZatvaranjeManual
            GKZatvaranjeManualA.MdiParent = Me
            GKZatvaranjeManualA.myPosiljalac = 1
            GKZatvaranjeManualA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' GKKamataForm is steered by myIsKupac rather than myPosiljalac, and its numbering differs: 1
    ''' here, 0 for gkDobavljaciObracunKamata and 2 for gkOstaliObracunKamata.
    ''' </summary>
    Private Sub gkKupciObracunKamata_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkKupciObracunKamata.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKKamataFormA As GKKamataForm = New GKKamataForm
            GKKamataFormA.MdiParent = Me
            GKKamataFormA.myIsKupac = 1
            GKKamataFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' The balance form takes the same value in both fields: 101 from this menu and 102 from
    ''' gkDobavljaciBilansDobavljaca. These values are outside the 0 to 7 range used by the other
    ''' forms.
    ''' </summary>
    Private Sub gkKUpaciBilansKupaca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkKUpaciBilansKupaca.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKBrutoBilans As GKBrutoBilansForm = New GKBrutoBilansForm
            GKBrutoBilans.myPosiljalac = 101
            GKBrutoBilans.myPodVrsta = 101
            GKBrutoBilans.MdiParent = Me
            GKBrutoBilans.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This is the 102 counterpart of the 101 balance above; both myPosiljalac and myPodVrsta must
    ''' change together.
    ''' </summary>
    Private Sub gkDobavljaciBilansDobavljaca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkDobavljaciBilansDobavljaca.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKBrutoBilans As GKBrutoBilansForm = New GKBrutoBilansForm
            GKBrutoBilans.myPosiljalac = 102
            GKBrutoBilans.myPodVrsta = 102
            GKBrutoBilans.MdiParent = Me
            GKBrutoBilans.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' This matches GKKupciBrzaKartica except for myPosiljalac, which is 2 instead of 1.
    ''' </summary>
    Private Sub GKDobavljaciBrzaKartica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKDobavljaciBrzaKartica.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKBrzaKarticaFormA As GKBrzaKarticaForm = New GKBrzaKarticaForm
            GKBrzaKarticaFormA.MdiParent = Me
            GKBrzaKarticaFormA.myPosiljalac = 2
            GKBrzaKarticaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This matches gkKupciPromet with myPosiljalac 2.
    ''' </summary>
    Private Sub gkDobavljaciPromet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkDobavljaciPromet.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaPrometFormA As GKUpitnaPromet = New GKUpitnaPromet
            GKUpitnaPrometFormA.MdiParent = Me
            GKUpitnaPrometFormA.myPosiljalac = 2
            GKUpitnaPrometFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This matches gkKupciSaldoKonti with myPosiljalac 2.
    ''' </summary>
    Private Sub gkDobavljaciSaldoKonti_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkDobavljaciSaldoKonti.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaSaldoKontaFormA As GKUpitnaSaldoKonta = New GKUpitnaSaldoKonta
            GKUpitnaSaldoKontaFormA.MdiParent = Me
            GKUpitnaSaldoKontaFormA.myPosiljalac = 2
            GKUpitnaSaldoKontaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This matches gkKupciObracunske with myPosiljalac 2.
    ''' </summary>
    Private Sub gkDobavljaciObracunske_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkDobavljaciObracunske.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaObrJedFormA As GKUpitnaObrJed = New GKUpitnaObrJed
            GKUpitnaObrJedFormA.MdiParent = Me
            GKUpitnaObrJedFormA.myPosiljalac = 2
            GKUpitnaObrJedFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This matches gkKupciDospjelaPotrazivanja with myPosiljalac 2, again set before MdiParent.
    ''' </summary>
    Private Sub gkDobavljaciDospjeleObaveze_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkDobavljaciDospjeleObaveze.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKZatvaranjeIzvFormA As GKZatvaranjeIzvForm = New GKZatvaranjeIzvForm
            GKZatvaranjeIzvFormA.myPosiljalac = 2
            GKZatvaranjeIzvFormA.MdiParent = Me
            GKZatvaranjeIzvFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This matches gkKupciRucnoZatvaranje with myPosiljalac 2.
    ''' </summary>
    Private Sub gkDobavljaciRucnoZatvaranje_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkDobavljaciRucnoZatvaranje.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKZatvaranjeManualA As GKZatvaranjeManual = New GKZatvaranjeManual
            GKZatvaranjeManualA.MdiParent = Me
            GKZatvaranjeManualA.myPosiljalac = 2
            GKZatvaranjeManualA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' In this group myIsKupac is 0, not 2, following GKKamataForm's own numbering.
    ''' </summary>
    Private Sub gkDobavljaciObracunKamata_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkDobavljaciObracunKamata.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKKamataFormA As GKKamataForm = New GKKamataForm
            GKKamataFormA.MdiParent = Me
            GKKamataFormA.myIsKupac = 0
            GKKamataFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' myIsKupac 2 selects the third variant of the interest calculation form.
    ''' </summary>
    Private Sub gkOstaliObracunKamata_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkOstaliObracunKamata.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKKamataFormA As GKKamataForm = New GKKamataForm
            GKKamataFormA.MdiParent = Me
            GKKamataFormA.myIsKupac = 2
            GKKamataFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' myPosiljalac 0 opens the quick card without tying it to one of the partner groups 1 to 3.
    ''' </summary>
    Private Sub GKBrzaKartica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKBrzaKartica.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKBrzaKarticaFormA As GKBrzaKarticaForm = New GKBrzaKarticaForm
            GKBrzaKarticaFormA.MdiParent = Me
            GKBrzaKarticaFormA.myPosiljalac = 0
            GKBrzaKarticaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' The menu name points to account cards, but the form opened is GKUpitnaSaldoKonta with
    ''' myPosiljalac 0.
    ''' </summary>
    Private Sub GKKarticeKonta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKKarticeKonta.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaSaldoKontaFormA As GKUpitnaSaldoKonta = New GKUpitnaSaldoKonta
            GKUpitnaSaldoKontaFormA.MdiParent = Me
            GKUpitnaSaldoKontaFormA.myPosiljalac = 0
            GKUpitnaSaldoKontaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This is the third quick-card variant, with myPosiljalac 3.
    ''' </summary>
    Private Sub GKOstaliPartneriBrzaKartica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKOstaliPartneriBrzaKartica.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKBrzaKarticaFormA As GKBrzaKarticaForm = New GKBrzaKarticaForm
            GKBrzaKarticaFormA.MdiParent = Me
            GKBrzaKarticaFormA.myPosiljalac = 3
            GKBrzaKarticaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This matches gkKupciPromet with myPosiljalac 3.
    ''' </summary>
    Private Sub gkOstaliPromet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkOstaliPromet.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaPrometFormA As GKUpitnaPromet = New GKUpitnaPromet
            GKUpitnaPrometFormA.MdiParent = Me
            GKUpitnaPrometFormA.myPosiljalac = 3
            GKUpitnaPrometFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This matches gkKupciSaldoKonti with myPosiljalac 3.
    ''' </summary>
    Private Sub gkOstaliSaldoKonti_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkOstaliSaldoKonti.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaSaldoKontaFormA As GKUpitnaSaldoKonta = New GKUpitnaSaldoKonta
            GKUpitnaSaldoKontaFormA.MdiParent = Me
            GKUpitnaSaldoKontaFormA.myPosiljalac = 3
            GKUpitnaSaldoKontaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This matches gkKupciObracunske with myPosiljalac 3.
    ''' </summary>
    Private Sub gkOstaliObracunske_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles gkOstaliObracunske.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaObrJedFormA As GKUpitnaObrJed = New GKUpitnaObrJed
            GKUpitnaObrJedFormA.MdiParent = Me
            GKUpitnaObrJedFormA.myPosiljalac = 3
            GKUpitnaObrJedFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' GKKarticeRazneForm gets no mode field; it is shown as soon as it is created.
    ''' </summary>
    Private Sub GKKarticerazne_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKKarticerazne.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKKarticeRazneFormA As GKKarticeRazneForm = New GKKarticeRazneForm
            GKKarticeRazneFormA.MdiParent = Me
            GKKarticeRazneFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This is the konto-level traffic query, with myPosiljalac 0.
    ''' </summary>
    Private Sub GKKontaPromet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKKontaPromet.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaPrometFormA As GKUpitnaPromet = New GKUpitnaPromet
            GKUpitnaPrometFormA.MdiParent = Me
            GKUpitnaPrometFormA.myPosiljalac = 0
            GKUpitnaPrometFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This is the only entry here that opens GK_SS_UpitnaNalozi; it passes myPosiljalac 1.
    ''' </summary>
    Private Sub btnGKNalozi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGKNalozi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GK_SS_UpitnaNaloziA As GK_SS_UpitnaNalozi = New GK_SS_UpitnaNalozi
            GK_SS_UpitnaNaloziA.MdiParent = Me
            GK_SS_UpitnaNaloziA.myPosiljalac = 1
            GK_SS_UpitnaNaloziA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This reuses GKUpitnaSaldoKonta with myPosiljalac 5, not a dedicated form. GKPartnerKonto2
    ''' below opens GKUpitnaPartnerKonto instead.
    ''' </summary>
    Private Sub GKPartnerKonto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKPartnerKonto.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaSaldoKontaFormA As GKUpitnaSaldoKonta = New GKUpitnaSaldoKonta
            GKUpitnaSaldoKontaFormA.MdiParent = Me
            GKUpitnaSaldoKontaFormA.myPosiljalac = 5
            GKUpitnaSaldoKontaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' GKUpitnaPartnerKonto gets no mode field.
    ''' </summary>
    Private Sub GKPartnerKonto2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKPartnerKonto2.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaPartnerKontoFormA As GKUpitnaPartnerKonto = New GKUpitnaPartnerKonto
            GKUpitnaPartnerKontoFormA.MdiParent = Me
            GKUpitnaPartnerKontoFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' myPosiljalac 7 is the highest value passed to GKUpitnaSaldoKonta from this file.
    ''' </summary>
    Private Sub GKKupacDobavljac_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKKupacDobavljac.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaSaldoKontaFormA As GKUpitnaSaldoKonta = New GKUpitnaSaldoKonta
            GKUpitnaSaldoKontaFormA.MdiParent = Me
            GKUpitnaSaldoKontaFormA.myPosiljalac = 7
            GKUpitnaSaldoKontaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' The variable name differs from its type, GKPrometNalogaUpitna. It is only a local, so
    ''' renaming it has no effect elsewhere.
    ''' </summary>
    Private Sub GKPrometNaloga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKPrometNaloga.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaPrometNalogaFormA As GKPrometNalogaUpitna = New GKPrometNalogaUpitna
            GKUpitnaPrometNalogaFormA.MdiParent = Me
            GKUpitnaPrometNalogaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' GKUpitnaBlagajna is opened without mode fields.
    ''' </summary>
    Private Sub GKBlagajnaPeriod_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKBlagajnaPeriod.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaBlagajnaFormA As GKUpitnaBlagajna = New GKUpitnaBlagajna
            GKUpitnaBlagajnaFormA.MdiParent = Me
            GKUpitnaBlagajnaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' DospPotDokForm is opened without mode fields.
    ''' </summary>
    Private Sub GKDospPotDok_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKDospPotDok.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim DospPotDokFormA As DospPotDokForm = New DospPotDokForm
            DospPotDokFormA.MdiParent = Me
            DospPotDokFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' GKExcelInject is opened without mode fields, and only when online, like the other ledger
    ''' forms.
    ''' </summary>
    Private Sub GKExcelInjector_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKExcelInjector.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKExcelInjectorA As GKExcelInject = New GKExcelInject
            GKExcelInjectorA.MdiParent = Me
            GKExcelInjectorA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' This is the ledger-wide billing-unit query, with myPosiljalac 0.
    ''' </summary>
    Private Sub GKObracunskeIzvjestaj_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKObracunskeIzvjestaj.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKUpitnaObrJedFormA As GKUpitnaObrJed = New GKUpitnaObrJed
            GKUpitnaObrJedFormA.MdiParent = Me
            GKUpitnaObrJedFormA.myPosiljalac = 0
            GKUpitnaObrJedFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' GKZatvaranjePoGrupama is opened without mode fields.
    ''' </summary>
    Private Sub GKIzvjestajGrupeAnalizaRizika_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKIzvjestajGrupeAnalizaRizika.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKZatvaranjePoGrupamaFormA As GKZatvaranjePoGrupama = New GKZatvaranjePoGrupama
            GKZatvaranjePoGrupamaFormA.MdiParent = Me
            GKZatvaranjePoGrupamaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub
    ''' <summary>
    ''' GKKompenzacijeForm is opened without mode fields.
    ''' </summary>
    Private Sub GKKompencacija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKKompencacija.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKKompenzacijeFormA As GKKompenzacijeForm = New GKKompenzacijeForm
            GKKompenzacijeFormA.MdiParent = Me
            GKKompenzacijeFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub
    ''' <summary>
    ''' GKCesijaForm is opened without mode fields.
    ''' </summary>
    Private Sub GKCesija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKCesija.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKCesijaFormA As GKCesijaForm = New GKCesijaForm
            GKCesijaFormA.MdiParent = Me
            GKCesijaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' GKKompenzacijskiNalog is opened without mode fields.
    ''' </summary>
    Private Sub GKKompNalog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKKompNalog.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKKompenzacijskiNalogFormA As GKKompenzacijskiNalog = New GKKompenzacijskiNalog
            GKKompenzacijskiNalogFormA.MdiParent = Me
            GKKompenzacijskiNalogFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub
    ''' <summary>
    ''' GKGodisnjiObrasciForm is opened without mode fields.
    ''' </summary>
    Private Sub btnGKGodisnjiObrasci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGKGodisnjiObrasci.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKGodisnjiObrasciFormA As GKGodisnjiObrasciForm = New GKGodisnjiObrasciForm
            GKGodisnjiObrasciFormA.MdiParent = Me
            GKGodisnjiObrasciFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub
    ''' <summary>
    ''' GKStatistikaForm is opened without mode fields.
    ''' </summary>
    Private Sub btnGKStatistika_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGKStatistika.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKStatistikaFormA As GKStatistikaForm = New GKStatistikaForm
            GKStatistikaFormA.MdiParent = Me
            GKStatistikaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' This uses Visual Basic's default form instance GKPovratNalogaForm instead of New. While that
    ''' instance is alive, repeated clicks reuse the same form object, and MdiParent and
    ''' myPosiljalac are assigned again on each click.
    ''' </summary>
    Private Sub GKPovratNaloga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKPovratNaloga.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            GKPovratNalogaForm.MdiParent = Me
            GKPovratNalogaForm.myPosiljalac = 1
            GKPovratNalogaForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' ObrtiForm is opened without mode fields.
    ''' </summary>
    Private Sub btnGKObrti_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGKObrti.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim ObrtiFormA As ObrtiForm = New ObrtiForm
            ObrtiFormA.MdiParent = Me
            ObrtiFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub
    ''' <summary>
    ''' GKKreatorIzvjestajaForm is opened without mode fields.
    ''' </summary>
    Private Sub GKKreatorIzvjestaja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKKreatorIzvjestaja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim GKKreatorIzvjestajaFormA As GKKreatorIzvjestajaForm = New GKKreatorIzvjestajaForm
            GKKreatorIzvjestajaFormA.MdiParent = Me
            GKKreatorIzvjestajaFormA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' There is no wait cursor and no MDI child here: the report is built and previewed directly.
    ''' CInt first turns gUserGodina into an integer, rounding any fraction, and CStr passes it to
    ''' the report as text. The second argument, -1, selects this variant; the next handler passes
    ''' -2 with the same year.
    ''' </summary>
    Private Sub GKIzvjestajPocetnoStanje_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKIzvjestajPocetnoStanje.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim GKNNalogReportA As GKNaloziReport = New GKNaloziReport(CStr(CInt(gUserGodina)), -1)

            ' The print tool wraps the report, and ShowRibbonPreview opens DevExpress's
            ' ribbon-style preview window for it.
            Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(GKNNalogReportA, False)

            printTool.ShowRibbonPreview()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This is the same report as the previous handler, with -2 as the second argument instead of
    ''' -1.
    ''' </summary>
    Private Sub GKIzvjestajPocetnoStanjeObrJed_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GKIzvjestajPocetnoStanjeObrJed.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim GKNNalogReportA As GKNaloziReport = New GKNaloziReport(CStr(CInt(gUserGodina)), -2)

            Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(GKNNalogReportA, False)

            printTool.ShowRibbonPreview()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' The local variable has the same name as its type, so inside this method UpitnaDatumiForm
    ''' means the new instance, not the default form instance. Both mode fields are set to 1 for
    ''' this export before Show.
    ''' </summary>
    Private Sub btnExportJalvaro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportJalvaro.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim UpitnaDatumiForm As UpitnaDatumiForm = New UpitnaDatumiForm
            UpitnaDatumiForm.myPosiljalac = 1
            UpitnaDatumiForm.myPodvrsta = 1
            UpitnaDatumiForm.MdiParent = Me
            UpitnaDatumiForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' As above, the local variable hides the type name, so UpitnaWebLink here is the new instance.
    ''' No mode fields are set.
    ''' </summary>
    Private Sub btnExportWebLink_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportWebLink.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim UpitnaWebLink As UpitnaWebLink = New UpitnaWebLink
            UpitnaWebLink.MdiParent = Me
            UpitnaWebLink.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' The export form is created fresh on each click and receives no mode fields.
    ''' </summary>
    Private Sub btnExportSymerex2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportSymerex2.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim Symerex As GKExportSymerex = New GKExportSymerex
            Symerex.MdiParent = Me
            Symerex.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This follows the same pattern as the previous export: a new instance, no mode fields, and
    ''' only when online.
    ''' </summary>
    Private Sub btnExportBrineDor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportBrineDor.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim BrineDor As GKExportBrineDor = New GKExportBrineDor
            BrineDor.MdiParent = Me
            BrineDor.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
End Class
