' Ribbon handlers of the main window that open other windows of the program, most of them as MDI
' children of this form. Each handler follows the same steps: build the window or take an existing
' object, set MdiParent to Me, assign the properties that select its mode, and call Show. Many
' handlers first test the shared gOnlineOffLine value. When it is not OnlineOffLine.OnLine they
' only call OpcijaNijeDostupnaUOffLine and open nothing. Several window classes serve more than
' one button and are told apart only by a constructor argument or a property such as myPosiljalac,
' myPodVrsta, myEnum or VrstaDokumenta. Two handlers keep their window in a class field and close
' the previous one first, and a few act on shared objects used without New.
Imports DevExpress.Map
Imports DevExpress.Map.Native
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit
Imports DevExpress.Docs
Imports DevExpress.XtraPrinting

Partial Public Class MainForm
    Inherits RibbonForm

#Region "Partners"
#Region "PaySlips"


    ''' <summary>
    ''' Opens a new GKExportPeldaNia window on every online click, so repeated clicks give several
    ''' independent windows. The local variable is the only reference kept here; the window stays
    ''' alive after the handler returns because it has been shown as an MDI child.
    ''' </summary>
    Private Sub btnExportPeldaNia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportPeldaNia.ItemClick
        ' This compares with the literal 1, while the handlers further down test OnlineOffLine.OnLine.
        ' Offline, no window is built and only the notice is shown.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' SetHourGlass(True) is called before the constructor runs, so it takes effect while
            ' the window is being built; this handler never calls it with False.
            SetHourGlass(True)
            Dim myform As GKExportPeldaNia
            myform = New GKExportPeldaNia
            ' Setting MdiParent to Me before Show makes the window open inside this form's client
            ' area instead of as a separate top-level window.
            myform.MdiParent = Me
            myform.Show()
        Else
            ' In the offline branch nothing is constructed, so none of the export window's
            ' constructor or Load code runs; the user only sees what OpcijaNijeDostupnaUOffLine
            ' shows.
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub


    ''' <summary>
    ''' Same guard-build-show sequence as the handler above, with one new GKNokiaPayrollForm per
    ''' online click and nothing opened offline.
    ''' </summary>
    Private Sub btnExportNokiaPayroll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportNokiaPayroll.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As GKNokiaPayrollForm
            myform = New GKNokiaPayrollForm
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    Private Sub btnExportSymerex_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportSymerex.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As GKExportSymerex
            myform = New GKExportSymerex
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This handler has no online check, so it opens in either mode. VrstaPoziva is assigned before
    ''' Show because a form raises Load when it is first shown; a value set after Show would arrive
    ''' after Load has already run.
    ''' </summary>
    Private Sub SIFKontniPlan_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFKontniPlan.ItemClick
        SetHourGlass(True)
        Dim myform As KontniPlanForm
        myform = New KontniPlanForm
        myform.MdiParent = Me
        myform.VrstaPoziva = VrstaPozivaEnum.BezOznake
        myform.Show()
    End Sub

    ''' <summary>
    ''' GKBrutoBilansForm is shared with gkPDVPrijava further down. Both pass myPosiljalac 1: this
    ''' handler pairs it with myPodVrsta 0 and that one with myPodVrsta 1, so only the second
    ''' property tells the two modes apart.
    ''' </summary>
    Private Sub GKBrutoBilans_ItemClick(sender As Object, e As ItemClickEventArgs) Handles GKBrutoBilans.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As GKBrutoBilansForm
            myform = New GKBrutoBilansForm
            myform.myPosiljalac = 1
            myform.myPodVrsta = 0
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub SIFPartneri_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFPartneri.ItemClick
        SetHourGlass(True)
        Dim myform As PartneriForm
        ' The mode value 0 goes through the constructor rather than a property, so it is fixed
        ' before any of the form's own initialisation runs.
        myform = New PartneriForm(0)
        myform.MdiParent = Me
        myform.Show()
    End Sub

#End Region

#Region "Politike"

    ''' <summary>
    ''' The three handlers in this region build the same PolitikeForm and differ only in the
    ''' constructor argument: 0 here, 1 in SIFPoslovnePolitikeDOB and 2 in
    ''' SIFPoslovnePolitikeInterne. Each click opens a separate window, even when one with the same
    ''' argument is already open.
    ''' </summary>
    Private Sub SIFPoslovnePolitike_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFPoslovnePolitike.ItemClick
        SetHourGlass(True)
        Dim myform As PolitikeForm
        myform = New PolitikeForm(0)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub SIFPoslovnePolitikeDOB_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFPoslovnePolitikeDOB.ItemClick
        SetHourGlass(True)
        Dim myform As PolitikeForm
        myform = New PolitikeForm(1)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub SIFPoslovnePolitikeInterne_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFPoslovnePolitikeInterne.ItemClick
        SetHourGlass(True)
        Dim myform As PolitikeForm
        myform = New PolitikeForm(2)
        myform.MdiParent = Me
        myform.Show()
    End Sub

#End Region


    ''' <summary>
    ''' Posiljalac receives a string here, unlike the numeric myPosiljalac used by other forms in
    ''' this file. It is assigned explicitly before Show, so the form's Load sees the value set
    ''' here.
    ''' </summary>
    Private Sub SIFVrsteNaloga_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFVrsteNaloga.ItemClick
        SetHourGlass(True)
        Dim myform As VrsteNalogaForm
        myform = New VrsteNalogaForm
        myform.MdiParent = Me
        myform.Posiljalac = String.Empty
        myform.Show()

    End Sub

    ''' <summary>
    ''' Unlike most handlers, this one keeps its window in the class field fOpisiKnjizenja, which
    ''' persists between clicks so the next click can find the window opened by the previous one.
    ''' </summary>
    Private Sub SIFOpisiKnjizenja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFOpisiKnjizenja.ItemClick

        SetHourGlass(True)
        ' The Is Nothing test covers the first click, when the field has never been assigned. On
        ' later clicks the earlier window is closed before the field is overwritten; without this
        ' step the old window would stay open with no field referring to it.
        If Not (fOpisiKnjizenja Is Nothing) Then fOpisiKnjizenja.Close()
        fOpisiKnjizenja = New OpisiKnjizenjaForm
        fOpisiKnjizenja.MdiParent = Me
        ' VrstaPoziva is set on the field's new instance after MdiParent and before Show, the same
        ' order the other handlers use.
        fOpisiKnjizenja.VrstaPoziva = VrstaPozivaEnum.BezOznake
        fOpisiKnjizenja.Show()
    End Sub

#End Region

#Region "Artikli"

    Private Sub SIFArtikli_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFArtikli.ItemClick
        SetHourGlass(True)
        Dim myform As ArtikliForm
        myform = New ArtikliForm
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub SIFKategorijeGrupe_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFKategorijeGrupe.ItemClick
        SetHourGlass(True)
        Dim myform As ArtikliKategorijeForm
        myform = New ArtikliKategorijeForm
        myform.MdiParent = Me
        myform.Show()
    End Sub

    ''' <summary>
    ''' TarifeForm is also opened by btnFUTarife. The two handlers differ only in the PoglavljeHelpa
    ''' value given to myEnum: Sifrarnici_Tarife here and FaktureUsluga_Tarife there.
    ''' </summary>
    Private Sub SIFTarife_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFTarife.ItemClick
        SetHourGlass(True)
        Dim myform As TarifeForm
        myform = New TarifeForm
        myform.MdiParent = Me
        myform.myEnum = PoglavljeHelpa.Sifrarnici_Tarife
        myform.Posiljalac = String.Empty
        myform.Show()
    End Sub


    ''' <summary>
    ''' NapomeneForm is also opened by btnFUNapomene with the same VrstaPoziva. Only myEnum differs:
    ''' Sifrarnici_Napomene here and FaktureUsluga_Napomene there.
    ''' </summary>
    Private Sub SIFNapomene_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFNapomene.ItemClick
        SetHourGlass(True)
        Dim myform As NapomeneForm
        myform = New NapomeneForm
        myform.MdiParent = Me
        myform.myEnum = PoglavljeHelpa.Sifrarnici_Napomene
        myform.VrstaPoziva = VrstaPozivaEnum.BezOznake
        myform.Show()
    End Sub

    Private Sub SIFObracunskeJedinice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFObracunskeJedinice.ItemClick
        SetHourGlass(True)
        Dim myform As ObrJedForm
        myform = New ObrJedForm
        myform.MdiParent = Me
        myform.VrstaPoziva = VrstaPozivaEnum.BezOznake
        myform.Show()
    End Sub

    ''' <summary>
    ''' Shared with btnFUNaciniPlacanja. The myEnum value Sifrarnici_NaciniPlacanja here, against
    ''' FaktureUsluga_NaciniPlacanja there, is the only difference between them.
    ''' </summary>
    Private Sub SIFNaciniPlacanja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFNaciniPlacanja.ItemClick
        SetHourGlass(True)
        Dim myform As NaciniPlacanjaForm
        myform = New NaciniPlacanjaForm
        myform.MdiParent = Me
        myform.myEnum = PoglavljeHelpa.Sifrarnici_NaciniPlacanja
        myform.Posiljalac = String.Empty
        myform.Show()
    End Sub


    ''' <summary>
    ''' This handler opens its window with no online check and without the SetHourGlass call that
    ''' the neighbouring handlers make.
    ''' </summary>
    Private Sub SIFOpcine_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFOpcine.ItemClick
        Dim myform As DrzaveKantoniOpcineForm
        myform = New DrzaveKantoniOpcineForm()
        myform.MdiParent = Me
        myform.Show()
    End Sub
    ''' <summary>
    ''' VrstaPoziva is assigned before MdiParent here, the reverse of most handlers. Both still
    ''' happen before Show, and that is the ordering that decides what the form sees when it loads.
    ''' </summary>
    Private Sub SIFTroskovi_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFTroskovi.ItemClick
        Dim myform As TroskoviForm
        SetHourGlass(True)
        myform = New TroskoviForm
        myform.VrstaPoziva = VrstaPozivaEnum.BezOznake
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub SIFCarinskeTarife_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFCarinskeTarife.ItemClick
        Dim myform As CarinskeTarifeForm
        SetHourGlass(True)
        myform = New CarinskeTarifeForm
        myform.VrstaPoziva = VrstaPozivaEnum.BezOznake
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub SIFKursneListe_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFKursneListe.ItemClick
        SetHourGlass(True)
        Dim myform As KursnaListaForm
        myform = New KursnaListaForm
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub SIFBudzet_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFBudzet.ItemClick
        SetHourGlass(True)
        Dim myform As KontaBudzetForm
        myform = New KontaBudzetForm
        myform.MdiParent = Me
        myform.Show()
    End Sub

#End Region
    ''' <summary>
    ''' Declaring and constructing in one statement has the same effect as the two-line Dim-then-New
    ''' pattern used elsewhere in this file.
    ''' </summary>
    Private Sub SIFVauceri_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SIFVauceri.ItemClick
        SetHourGlass(True)
        Dim myform As New VauceriForm
        myform.MdiParent = Me
        myform.Show()
    End Sub

    ''' <summary>
    ''' This handler uses the same single-field pattern as SIFOpisiKnjizenja, with the field
    ''' fSSDnevni. Any window already held there is closed before a new SSDnevniForm replaces it.
    ''' </summary>
    Private Sub SSUnosPodataka_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SSUnosPodataka.ItemClick
        SetHourGlass(True)
        If Not (fSSDnevni Is Nothing) Then fSSDnevni.Close()
        fSSDnevni = New SSDnevniForm
        fSSDnevni.MdiParent = Me
        fSSDnevni.Show()
        ' Calling BringToFront after Show puts the new window above any MDI children that are
        ' already open, so it is the one in front after the click.
        fSSDnevni.BringToFront()
    End Sub

    Private Sub SSSifrarnik_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SSSifrarnik.ItemClick
        SetHourGlass(True)
        Dim myform As SSSifrarnikForm
        myform = New SSSifrarnikForm
        myform.MdiParent = Me
        myform.Posiljalac = String.Empty
        myform.Show()
    End Sub

    Private Sub SSNomGrupe_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SSNomGrupe.ItemClick
        SetHourGlass(True)
        Dim myform As NomGrupeForm
        myform = New NomGrupeForm
        myform.MdiParent = Me
        myform.Posiljalac = String.Empty
        myform.Show()
    End Sub

    ''' <summary>
    ''' SSInventura is used without New, so every click acts on one shared object rather than a
    ''' fresh window. Assigning MdiParent and calling Show again on it while it is open reuses that
    ''' same window.
    ''' </summary>
    Private Sub SSInvetura_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SSInvetura.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            SSInventura.MdiParent = Me
            SSInventura.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' ReversiSitniForm is a shared object, not a new one per click. SIReversi uses the same object
    ''' with MyPosiljalac 6, so whichever handler runs last overwrites the value, even on a window
    ''' that is already open.
    ''' </summary>
    Private Sub SSReversi_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SSReversi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ReversiSitniForm.MdiParent = Me
            ReversiSitniForm.MyPosiljalac = 5
            ReversiSitniForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' In this group of online-only queries, myPosiljalac is 5 for the nalozi, rekapitulacija,
    ''' povrat and reversi handlers and 4 for the brza kartica and kartice handlers.
    ''' </summary>
    Private Sub btnSSNalozi_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSSNalozi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As GK_SS_UpitnaNalozi
            myform = New GK_SS_UpitnaNalozi
            myform.MdiParent = Me
            myform.myPosiljalac = 5
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' GKBrzaKarticaForm gets myPosiljalac 4 here, behind the online check. btnFUKarticaUsluge
    ''' opens the same class with 6 and no check.
    ''' </summary>
    Private Sub btnSSBrzaKartica_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSSBrzaKartica.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As GKBrzaKarticaForm
            myform = New GKBrzaKarticaForm
            myform.MdiParent = Me
            myform.myPosiljalac = 4
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnSSKartice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSSKartice.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As GKUpitnaSaldoKonta
            myform = New GKUpitnaSaldoKonta
            myform.MdiParent = Me
            myform.myPosiljalac = 4
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnSSPlocice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSSPlocice.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As SSUpitnaPlocice
            myform = New SSUpitnaPlocice
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnSSPopisi_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSSPopisi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As SSUpitnaPopisiForm
            myform = New SSUpitnaPopisiForm
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub


    Private Sub btnSSRekapitulacija_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSSRekapitulacija.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As UpitnaDatumiForm
            myform = New UpitnaDatumiForm
            myform.myPosiljalac = 5
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub



    ''' <summary>
    ''' This handler opens a report preview instead of an MDI child. GKNaloziReport is constructed
    ''' with the shared gUserGodina and -5, wrapped in a DevExpress ReportPrintTool, and shown
    ''' through ShowRibbonPreview; no MdiParent is set on it.
    ''' </summary>
    Private Sub btnSSPocetnoStanje_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSSPocetnoStanje.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myReport As GKNaloziReport
            SetHourGlass(True)
            myReport = New GKNaloziReport(gUserGodina, -5)
            Dim tool As New ReportPrintTool(myReport, False)
            tool.ShowRibbonPreview()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' GKPovratNalogaForm is used here without New, while btnPovratUlazneFakture and btnFUPovrat
    ''' construct new instances of that class. This handler therefore reuses one shared object with
    ''' myPosiljalac 5, and those two get separate windows with 61 and 21.
    ''' </summary>
    Private Sub btnSSPovrat_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSSPovrat.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            GKPovratNalogaForm.MdiParent = Me
            GKPovratNalogaForm.myPosiljalac = 5
            GKPovratNalogaForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub


    Private Sub SISifrarnik_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SISifrarnik.ItemClick
        SetHourGlass(True)
        Dim myform As SitniForm
        myform = New SitniForm
        myform.MdiParent = Me
        myform.Posiljalac = String.Empty
        myform.Show()
    End Sub

    ''' <summary>
    ''' This handler acts on the same ReversiSitniForm object as SSReversi but sets MyPosiljalac 6,
    ''' so the two overwrite each other's value on that one object.
    ''' </summary>
    Private Sub SIReversi_ItemClick(sender As Object, e As ItemClickEventArgs)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ReversiSitniForm.MdiParent = Me
            ReversiSitniForm.MyPosiljalac = 6
            ReversiSitniForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' One GKKUFKIFForm class serves both gkKIF and gkKUF. The string given to MyPosiljalac, "KIF"
    ''' here and "KUF" there, is the only difference, and each click creates its own window.
    ''' </summary>
    Private Sub gkKIF_ItemClick(sender As Object, e As ItemClickEventArgs) Handles gkKIF.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As New GKKUFKIFForm
            myform.MdiParent = Me
            myform.MyPosiljalac = "KIF"
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub gkKUF_ItemClick(sender As Object, e As ItemClickEventArgs) Handles gkKUF.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As New GKKUFKIFForm
            myform.MdiParent = Me
            myform.MyPosiljalac = "KUF"
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' This handler uses the same form and myPosiljalac 1 as GKBrutoBilans, but with myPodVrsta 1
    ''' instead of 0, which selects the other mode of GKBrutoBilansForm.
    ''' </summary>
    Private Sub gkPDVPrijava_ItemClick(sender As Object, e As ItemClickEventArgs) Handles gkPDVPrijava.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As GKBrutoBilansForm
            myform = New GKBrutoBilansForm
            myform.myPosiljalac = 1
            myform.myPodVrsta = 1
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub gkElektroKUFKIF_ItemClick(sender As Object, e As ItemClickEventArgs) Handles gkElektroKUFKIF.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As New GKElektroKUFKIF
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnUlazneFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUlazneFakture.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As UlazneFaktureForm
            myform = New UlazneFaktureForm
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub


    ''' <summary>
    ''' Each online click creates a new GKPovratNalogaForm with myPosiljalac 61, separate from the
    ''' shared object that btnSSPovrat uses.
    ''' </summary>
    Private Sub btnPovratUlazneFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPovratUlazneFakture.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As New GKPovratNalogaForm
            myform.MdiParent = Me
            myform.myPosiljalac = 61
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' FUFaktureForm serves two buttons that differ only in VrstaDokumenta: VeleprodajneFakture
    ''' here and VeleprodajniPredracuni in btnPredracuniUsluga. Neither handler checks the online
    ''' state.
    ''' </summary>
    Private Sub btnFaktureUsluga_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFaktureUsluga.ItemClick
        SetHourGlass(True)
        Dim myform As FUFaktureForm
        myform = New FUFaktureForm
        myform.MdiParent = Me
        myform.VrstaDokumenta = VrsteDokumenata.VeleprodajneFakture
        myform.Show()
    End Sub

    Private Sub btnPredracuniUsluga_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPredracuniUsluga.ItemClick
        SetHourGlass(True)
        Dim myform As FUFaktureForm
        myform = New FUFaktureForm
        myform.MdiParent = Me
        myform.VrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni
        myform.Show()
    End Sub

    Private Sub btnFUCjenovnik_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUCjenovnik.ItemClick
        SetHourGlass(True)
        Dim myform As FUCjenovnikForm
        myform = New FUCjenovnikForm
        myform.MdiParent = Me
        myform.VrstaPoziva = VrstaPozivaEnum.BezOznake
        myform.Show()
    End Sub

    Private Sub btnFUTarife_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUTarife.ItemClick
        SetHourGlass(True)
        Dim myform As TarifeForm
        myform = New TarifeForm
        myform.MdiParent = Me
        myform.myEnum = PoglavljeHelpa.FaktureUsluga_Tarife
        myform.Posiljalac = String.Empty
        myform.Show()
    End Sub

    Private Sub btnFUNapomene_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUNapomene.ItemClick
        SetHourGlass(True)
        Dim myform As NapomeneForm
        myform = New NapomeneForm
        myform.MdiParent = Me
        myform.myEnum = PoglavljeHelpa.FaktureUsluga_Napomene
        myform.VrstaPoziva = VrstaPozivaEnum.BezOznake
        myform.Show()
    End Sub

    Private Sub btnFUNaciniPlacanja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUNaciniPlacanja.ItemClick
        SetHourGlass(True)
        Dim myform As NaciniPlacanjaForm
        myform = New NaciniPlacanjaForm
        myform.MdiParent = Me
        myform.myEnum = PoglavljeHelpa.FaktureUsluga_NaciniPlacanja
        myform.Posiljalac = String.Empty
        myform.Show()
    End Sub

    ''' <summary>
    ''' This handler creates a new GKPovratNalogaForm with myPosiljalac 21. Unlike
    ''' btnPovratUlazneFakture, it has no online check, so it also opens offline.
    ''' </summary>
    Private Sub btnFUPovrat_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUPovrat.ItemClick
        SetHourGlass(True)
        Dim myform As GKPovratNalogaForm
        myform = New GKPovratNalogaForm
        myform.MdiParent = Me
        myform.myPosiljalac = 21
        myform.Show()
    End Sub

    ''' <summary>
    ''' myPosiljalac receives the enum member VrsteDokumenata.GlavnaKnjiga rather than a plain
    ''' number, together with the warehouse kind VeleprodajnoSkladiste in myVS.
    ''' </summary>
    Private Sub btnFUPrometFaktura_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUPrometFaktura.ItemClick
        SetHourGlass(True)
        Dim myform As PrometFakturaUpitnaForm
        myform = New PrometFakturaUpitnaForm
        myform.myPosiljalac = VrsteDokumenata.GlavnaKnjiga
        myform.myVS = VrsteSkladista.VeleprodajnoSkladiste
        myform.MdiParent = Me
        myform.Show()
    End Sub


    ''' <summary>
    ''' This handler opens GKBrzaKarticaForm with myPosiljalac 6 and no online check, whereas
    ''' btnSSBrzaKartica uses 4 behind the check.
    ''' </summary>
    Private Sub btnFUKarticaUsluge_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUKarticaUsluge.ItemClick
        SetHourGlass(True)
        Dim myform As GKBrzaKarticaForm
        myform = New GKBrzaKarticaForm
        myform.MdiParent = Me
        myform.myPosiljalac = 6
        myform.Show()
    End Sub


    ''' <summary>
    ''' myFU True, combined with myVS VeleprodajnoSkladiste, is what separates this use of
    ''' RMKarticeUpitnaForm from other callers that leave myFU unset.
    ''' </summary>
    Private Sub btnFUKarticeUsluga_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUKarticeUsluga.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As RMKarticeUpitnaForm
            myform = New RMKarticeUpitnaForm
            myform.myVS = VrsteSkladista.VeleprodajnoSkladiste
            myform.myFU = True
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' myVrsta 2 is the mode value passed to RMPrometArtikalaUpitna, alongside the warehouse kind
    ''' VeleprodajnoSkladiste.
    ''' </summary>
    Private Sub btnFUPrometUslug_itemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUPrometUsluga.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As RMPrometArtikalaUpitna
            myform = New RMPrometArtikalaUpitna
            myform.myVS = VrsteSkladista.VeleprodajnoSkladiste
            myform.myVrsta = 2
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' CType(0, VrsteSkladista) converts the integer 0 to the enum type. Visual Basic enums accept
    ''' any value of their underlying type, so this works whether or not a named member equals 0.
    ''' This handler and the next few open their windows without calling SetHourGlass.
    ''' </summary>
    Private Sub btnFUStatistika_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUStatistika.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myform As New KarticeRobnoPivot
            myform.myPosiljalac = 0
            myform.myFU = True
            myform.myVS = CType(0, VrsteSkladista)
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub


    ''' <summary>
    ''' RMTrgKnjigeUpitnaForm receives three settings before Show: the warehouse kind in myVS,
    ''' myPozivalac 3 and myFU True.
    ''' </summary>
    Private Sub btnFUTKU2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUTKU2.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myform As RMTrgKnjigeUpitnaForm
            myform = New RMTrgKnjigeUpitnaForm
            myform.myVS = VrsteSkladista.VeleprodajnoSkladiste
            myform.myPozivalac = 3
            myform.myFU = True
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub


#Region "Avansne fakture"
    ''' <summary>
    ''' myFaktureUsluga True is set here and in the storno handler below, each time on a new window
    ''' per online click.
    ''' </summary>
    Private Sub btnFUServisAvansneFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUServisAvansneFakture.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myform As ALServisAvansneFakture
            myform = New ALServisAvansneFakture
            myform.myFaktureUsluga = True
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnFUServisStronoAvansneFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUServisStronoAvansneFakture.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myform As New ALServisStornoAvansneFakture
            myform.myFaktureUsluga = True
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnFUAvansneStornoAvansne_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFUAvansneStornoAvansne.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myform As New ALAvansneFakturePovezivanje
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnALImportFileMaker_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnALImportFileMaker.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myform As New ALImportFileMaker
            myform.MdiParent = Me
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' FaktureForm takes a document kind and a warehouse kind in its constructor. The six handlers
    ''' that follow pair them as Veleprodajne/Veleprodajni with VeleprodajnoSkladiste,
    ''' Maloprodajne/Maloprodajni with MaloprodajnoSkladiste, and Proizvodne/Proizvodni with
    ''' ProizvodnoSkladiste, once for Fakture and once for Predracuni.
    ''' </summary>
    Private Sub btnVPFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPFakture.ItemClick
        SetHourGlass(True)
        Dim myform As FaktureForm
        myform = New FaktureForm(VrsteDokumenata.VeleprodajneFakture, VrsteSkladista.VeleprodajnoSkladiste)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub btnVPPredracuni_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPPredracuni.ItemClick
        SetHourGlass(True)
        Dim myform As FaktureForm
        myform = New FaktureForm(VrsteDokumenata.VeleprodajniPredracuni, VrsteSkladista.VeleprodajnoSkladiste)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub btnMPFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPFakture.ItemClick
        SetHourGlass(True)
        Dim myform As FaktureForm
        myform = New FaktureForm(VrsteDokumenata.MaloprodajneFakture, VrsteSkladista.MaloprodajnoSkladiste)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub btnMPPredracuni_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPPredracuni.ItemClick
        SetHourGlass(True)
        Dim myform As FaktureForm
        myform = New FaktureForm(VrsteDokumenata.MaloprodajniPredracuni, VrsteSkladista.MaloprodajnoSkladiste)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub btnPROFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROFakture.ItemClick
        SetHourGlass(True)
        Dim myform As FaktureForm
        myform = New FaktureForm(VrsteDokumenata.ProizvodneFakture, VrsteSkladista.ProizvodnoSkladiste)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub btnPROPredracuni_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROPredracuni.ItemClick
        SetHourGlass(True)
        Dim myform As FaktureForm
        myform = New FaktureForm(VrsteDokumenata.ProizvodniPredracuni, VrsteSkladista.ProizvodnoSkladiste)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    ''' <summary>
    ''' KalkulacijeForm uses the same constructor pairing as FaktureForm. The three handlers match
    ''' each kalkulacije kind with its own warehouse kind: Veleprodajne, Maloprodajne and
    ''' Proizvodne.
    ''' </summary>
    Private Sub btnVPKalkulacije_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPKalkulacije.ItemClick
        SetHourGlass(True)
        Dim myform As KalkulacijeForm
        myform = New KalkulacijeForm(VrsteDokumenata.VeleprodajneKalkulacije, VrsteSkladista.VeleprodajnoSkladiste)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    Private Sub btnMPKalkulacije_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPKalkulacije.ItemClick
        SetHourGlass(True)
        Dim myform As KalkulacijeForm
        myform = New KalkulacijeForm(VrsteDokumenata.MaloprodajneKalkulacije, VrsteSkladista.MaloprodajnoSkladiste)
        myform.MdiParent = Me
        myform.Show()
    End Sub


    Private Sub btnPROKalkulacije_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROKalkulacije.ItemClick
        SetHourGlass(True)
        Dim myform As KalkulacijeForm
        myform = New KalkulacijeForm(VrsteDokumenata.ProizvodneKalkulacije, VrsteSkladista.ProizvodnoSkladiste)
        myform.MdiParent = Me
        myform.Show()
    End Sub

    ''' <summary>
    ''' This handler only works online. VrstaSkladista is set to 1 after MdiParent and before Show,
    ''' so the new SkladForm has that value when it loads.
    ''' </summary>
    Private Sub btnVPDefinicijaSkladista_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPDefinicijaSkladista.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim myform As New SkladForm
            myform.MdiParent = Me
            myform.VrstaSkladista = 1
            myform.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

End Class
