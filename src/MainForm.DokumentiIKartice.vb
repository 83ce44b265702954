' Ribbon click handlers on the main window that open the document, price list, stock card,
' turnover, stock list and POS child windows for three warehouse groups, marked VP, MP and PRO in
' the section comments. Almost every handler follows one path: check the global gOnlineOffLine
' state, call SetHourGlass(True), construct the child form, set its warehouse kind and sometimes
' its document kind, attach it to this form as MDI parent, then call Show. Most handlers build a
' fresh window on each click. The levelling handlers share the fNivelacija field and replace any
' earlier window. The POS handler keeps at most one window in fPOSKasa and one in fTouchPOS, and
' only builds a new one while the field is Nothing.
Imports LineWin.modPomocneFunkcije

Partial Public Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '********************************************************************************************************************************************
    ' MENUI
    ' MP
    Private Sub btnMPDefinicijaSkladista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPDefinicijaSkladista.ItemClick
        ' Handlers with this guard open their window only in the online state; in any other state
        ' they only call OpcijaNijeDostupnaUOffLine, so nothing is constructed and the hourglass
        ' is never switched on.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The hourglass is switched on before the form is constructed and shown, so it covers
            ' the form's construction time; nothing in this file switches it back off.
            SetHourGlass(True)
            Dim fg As New SkladForm()
            fg.MdiParent = Me
            ' The warehouse kind is passed here as a bare integer rather than through the
            ' VrsteSkladista enum used elsewhere in this file; this handler passes 2 and the PRO
            ' definition handler passes 3.
            fg.VrstaSkladista = 2
            fg.Show()
        Else
            ' No window is created on this path.
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the warehouse definition handlers, this one has no online check, so the levelling
    ''' window opens in any state.
    ''' </summary>
    Private Sub btnMPNivelacija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPNivelacija.ItemClick
        SetHourGlass(True)
        ' fNivelacija is a form-level field shared with the VP revaluation handler, so at most one
        ' levelling window is referenced at a time; an open window of either kind is closed before
        ' its replacement is built.
        If fNivelacija IsNot Nothing Then
            fNivelacija.Close()
        End If
        ' The document kind goes in through the constructor, while the warehouse kind is assigned
        ' to a field afterwards; both are in place before Show runs, so the form's Load handling
        ' already sees them.
        fNivelacija = New NivelacijaForm(VrsteDokumenata.MaloprodajneNivelacije)
        fNivelacija.MdiParent = Me
        ' If this assignment moved after Show, the form's Load event would run while the field
        ' still held its previous value.
        fNivelacija._vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste
        fNivelacija.Show()
    End Sub

    ''' <summary>
    ''' Same flow as btnMPNivelacija, with the wholesale revaluation document kind. Because the two
    ''' handlers write the same field, opening this window closes an open retail levelling window,
    ''' and the reverse also happens.
    ''' </summary>
    Private Sub btnVPNivlecijaRS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPNivlecijaRS.ItemClick
        SetHourGlass(True)
        If fNivelacija IsNot Nothing Then
            fNivelacija.Close()
        End If
        fNivelacija = New NivelacijaForm(VrsteDokumenata.VeleprodajneRevalorizacije)
        fNivelacija.MdiParent = Me
        fNivelacija._vrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste
        fNivelacija.Show()
    End Sub

    'PRO
    Private Sub btnPRODefinicijaSkladista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPRODefinicijaSkladista.ItemClick
        ' Same as the MP definition handler except for the integer 3 passed as the warehouse kind;
        ' offline it only shows the unavailable-option message.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fg As New SkladForm()
            fg.MdiParent = Me
            fg.VrstaSkladista = 3
            fg.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '********************************************************************************************************************************************
    ' CJENOVNIK
    '********************************************************************************************************************************************
    ' VP
    Private Sub btnVPCjenovnik_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPCjenovnik.ItemClick
        ' The three price-list handlers are identical apart from the integer warehouse kind (1
        ' here, then 2 and 3 below), and none of them checks the online state.
        SetHourGlass(True)
        Dim fUpitna As New CjenovnikForm
        fUpitna.VrstaPoziva = VrstaPozivaEnum.BezOznake
        ' No caller value is passed: the call kind is BezOznake and the sender value is an empty
        ' string, for a plain menu opening.
        fUpitna.PosiljalacVrijednost = ""
        fUpitna.VrstaSkladista = 1
        ' MdiParent is set before Show so the window opens inside this form rather than as a
        ' separate top-level window.
        fUpitna.MdiParent = Me
        fUpitna.Show()
    End Sub

    ' MP
    Private Sub btnMPCjenovnik_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPCjenovnik.ItemClick
        SetHourGlass(True)
        Dim fUpitna As New CjenovnikForm
        fUpitna.VrstaPoziva = VrstaPozivaEnum.BezOznake
        fUpitna.PosiljalacVrijednost = ""
        ' The only difference from the VP handler above is the integer 2.
        fUpitna.VrstaSkladista = 2
        fUpitna.MdiParent = Me
        fUpitna.Show()
    End Sub

    ' PRO
    Private Sub btnPROCjenovnik_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROCjenovnik.ItemClick
        SetHourGlass(True)
        Dim fUpitna As New CjenovnikForm
        fUpitna.VrstaPoziva = VrstaPozivaEnum.BezOznake
        fUpitna.PosiljalacVrijednost = ""
        ' The only difference from the VP handler above is the integer 3.
        fUpitna.VrstaSkladista = 3
        fUpitna.MdiParent = Me
        fUpitna.Show()
    End Sub

    '********************************************************************************************************************************************
    ' POVRAT NALOGA
    Private Sub btnPROPovratNaloga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROPovratNaloga.ItemClick
        ' The order-return handlers give the warehouse kind through the enum field myVS; the three
        ' versions differ only in the enum value, and all of them need the online state.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim vPovratNaloga As New RMPovratNalogaForm
            ' myVS is set before Show so the form knows its warehouse group when it loads.
            vPovratNaloga.myVS = VrsteSkladista.ProizvodnoSkladiste
            vPovratNaloga.MdiParent = Me
            vPovratNaloga.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnMPPovratnaloga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPPovratnaloga.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim vPovratNaloga As New RMPovratNalogaForm
            ' Retail variant of the same window.
            vPovratNaloga.myVS = VrsteSkladista.MaloprodajnoSkladiste
            vPovratNaloga.MdiParent = Me
            vPovratNaloga.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnVPPovratNaloga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPPovratNaloga.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim vPovratNaloga As New RMPovratNalogaForm
            ' Wholesale variant of the same window.
            vPovratNaloga.myVS = VrsteSkladista.VeleprodajnoSkladiste
            vPovratNaloga.MdiParent = Me
            vPovratNaloga.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    '********************************************************************************************************************************************
    ' VP
    Private Sub btnVPInventura_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPInventura.ItemClick
        ' The inventory handlers have no online check; each one sets a matching pair of document
        ' kind and warehouse kind on the same InventuraForm class.
        SetHourGlass(True)
        Dim fg As New InventuraForm()
        fg.MdiParent = Me
        ' The document kind and warehouse kind must match each other; the pairs used are
        ' wholesale/wholesale, retail/retail and production/production.
        fg._vrstaDokumenta = VrsteDokumenata.VeleprodajnaInventura
        fg._vrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste
        fg.Show()
    End Sub

    ' MP
    Private Sub btnMPInventura_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPInventura.ItemClick
        SetHourGlass(True)
        Dim fg As New InventuraForm()
        fg.MdiParent = Me
        fg._vrstaDokumenta = VrsteDokumenata.MaloprodajnaInventura
        fg._vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste
        fg.Show()
    End Sub

    ''' <summary>
    ''' Periodic inventories exist only for the retail group here and need the online state; unlike
    ''' the neighbouring handlers this one never calls SetHourGlass.
    ''' </summary>
    Private Sub btnMPPeriodInventure_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPPeriodInventure.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim fPI As New InventurePeriodicneForm()
            fPI.MdiParent = Me
            ' The warehouse kind is assigned before Show, so the window loads with the retail
            ' group.
            fPI._vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste
            fPI.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub
    ' PRO
    Private Sub btnPROInventura_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROInventura.ItemClick
        SetHourGlass(True)
        Dim fg As New InventuraForm()
        fg.MdiParent = Me
        ' Production pair: the document kind ProizvodnaInvetura goes with the production warehouse
        ' kind.
        fg._vrstaDokumenta = VrsteDokumenata.ProizvodnaInvetura
        fg._vrstaSkladista = VrsteSkladista.ProizvodnoSkladiste
        fg.Show()
    End Sub

    '********************************************************************************************************************************************
    'VP
    Private Sub btnVPArtikalInfo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPArtikalInfo.ItemClick
        ' No warehouse kind or document kind is set on RMArtikalInfoForm, so the VP, MP and PRO
        ' article info buttons all open identical windows.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fArtInfo As New RMArtikalInfoForm
            ' The call kind BezOznake is the same value the price-list handlers pass for a plain
            ' menu opening.
            fArtInfo.VrstaPoziva = VrstaPozivaEnum.BezOznake
            fArtInfo.MdiParent = Me
            fArtInfo.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' RMProdajaArtiklaForm gets no warehouse kind either, so the three article sales buttons open
    ''' the same window in the same way.
    ''' </summary>
    Private Sub btnVPProdajaArtikla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPProdajaArtikla.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fProdaja As New RMProdajaArtiklaForm()
            fProdaja.MdiParent = Me
            fProdaja.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ' MP
    Private Sub btnMPArtikalInfo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPArtikalInfo.ItemClick
        ' Same as btnVPArtikalInfo; nothing here depends on the retail group.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fArtInfo As New RMArtikalInfoForm
            fArtInfo.VrstaPoziva = VrstaPozivaEnum.BezOznake
            fArtInfo.MdiParent = Me
            fArtInfo.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Same as btnVPProdajaArtikla.
    ''' </summary>
    Private Sub btnMPProdajaArtikla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPProdajaArtikla.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fProdaja As New RMProdajaArtiklaForm()
            fProdaja.MdiParent = Me
            fProdaja.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ' PRO
    Private Sub btnPROArtikalInfo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROArtikalInfo.ItemClick
        ' Same as btnVPArtikalInfo.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fArtInfo As New RMArtikalInfoForm
            fArtInfo.VrstaPoziva = VrstaPozivaEnum.BezOznake
            fArtInfo.MdiParent = Me
            fArtInfo.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Same as btnVPProdajaArtikla.
    ''' </summary>
    Private Sub btnPROProdajaArtikla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROProdajaArtikla.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fProdaja As New RMProdajaArtiklaForm()
            fProdaja.MdiParent = Me
            fProdaja.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub
    '******************************************************************************************************************
    'PRIJENOSNICE
    'PRO
    Private Sub btnPROPrijenosnice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROPrijenosnice.ItemClick
        ' The transfer-note handlers need the online state and set a document kind and warehouse
        ' kind from the same group on one PrijenosniceForm class.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fPrijenosnice As New PrijenosniceForm
            fPrijenosnice.MdiParent = Me
            ' Production transfer notes are paired with the production warehouse kind.
            fPrijenosnice._vrstaDokumenta = VrsteDokumenata.ProizvodnePrijenosnice
            fPrijenosnice._vrstaSkladista = VrsteSkladista.ProizvodnoSkladiste
            fPrijenosnice.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ' MP
    Private Sub btnMPPrijenosnice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPPrijenosnice.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fPrijenosnice As New PrijenosniceForm
            fPrijenosnice.MdiParent = Me
            ' Retail pair.
            fPrijenosnice._vrstaDokumenta = VrsteDokumenata.MaloprodajnePrijenosnice
            fPrijenosnice._vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste
            fPrijenosnice.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ' VP
    Private Sub btnVPPrijenosnice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPPrijenosnice.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fPrijenosnice As New PrijenosniceForm
            fPrijenosnice.MdiParent = Me
            ' Wholesale pair.
            fPrijenosnice._vrstaDokumenta = VrsteDokumenata.VeleprodajnePrijenosnice
            fPrijenosnice._vrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste
            fPrijenosnice.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub
    '********************************************************************************************************************************************
    ' Ostali dokumenti
    ' PRO
    Private Sub btnPROOstaliDokumenti_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROOstaliDokumenti.ItemClick
        ' The other-documents handlers have no online check and differ only in the document and
        ' warehouse kind pair given to OstaliForm.
        SetHourGlass(True)
        Dim vUpitna As New OstaliForm
        ' Production pair.
        vUpitna._vrstaDokumenta = VrsteDokumenata.OstaliDokumentiProizvodnje
        vUpitna._vrstaSkladista = VrsteSkladista.ProizvodnoSkladiste
        vUpitna.MdiParent = Me
        vUpitna.Show()
    End Sub

    ' MP
    Private Sub btnMPOstaliDokumenti_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPOstaliDokumenti.ItemClick
        SetHourGlass(True)
        Dim vUpitna As New OstaliForm
        ' Retail pair.
        vUpitna._vrstaDokumenta = VrsteDokumenata.OstaliDokumentiMaloprodaje
        vUpitna._vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste
        vUpitna.MdiParent = Me
        vUpitna.Show()
    End Sub

    ' VP
    Private Sub btnVPOstaliDokumenti_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPOstaliDokumenti.ItemClick
        SetHourGlass(True)
        Dim vUpitna As New OstaliForm
        ' Wholesale pair.
        vUpitna._vrstaDokumenta = VrsteDokumenata.OstaliDokumentiVeleprodaje
        vUpitna._vrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste
        vUpitna.MdiParent = Me
        vUpitna.Show()
    End Sub

    '********************************************************************************************************************************************
    'PRO Radni nalazi
    Private Sub btnPRORadniNalozi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPRORadniNalozi.ItemClick
        ' The work order window is opened with no warehouse or document kind set, and only while
        ' online.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim vUpitna As New RadniNalogForm
            vUpitna.MdiParent = Me
            vUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnPRONormativi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPRONormativi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' NormativiForm takes a constructor argument, and this menu path always passes 0.
            Dim vUpitna As New NormativiForm(0)
            vUpitna.MdiParent = Me
            vUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ' VP
    Private Sub btnVPRNServisa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPRNServisa.ItemClick
        ' The service work order window gets no warehouse kind, so the VP, MP and PRO buttons all
        ' open the same kind of window.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim vUpitna As New RadniNalogServisaForm
            vUpitna.MdiParent = Me
            vUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ' MP
    Private Sub btnMPRNServisa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPRNServisa.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Same as the VP service work order handler.
            Dim vUpitna As New RadniNalogServisaForm
            vUpitna.MdiParent = Me
            vUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    'PRO
    Private Sub btnPRORNServisa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPRORNServisa.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Same as the PRO service work order handler's siblings above.
            Dim vUpitna As New RadniNalogServisaForm
            vUpitna.MdiParent = Me
            vUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    '**********************************************************************************************************************
    'Kartice artikala
    ' VP
    Private Sub btnVPKarticaArtikla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPKarticaArtikla.ItemClick
        ' RMKarticaUpitnaForm takes its caller kind in the constructor: KarticaRM for the full
        ' stock card and KarticaRMSimple for the simple card. myVS then chooses the warehouse
        ' group, so each group has two buttons on the same form class.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim vMPKarticaArtiklaUpit As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.KarticaRM)
            vMPKarticaArtiklaUpit.myVS = VrsteSkladista.VeleprodajnoSkladiste
            vMPKarticaArtiklaUpit.MdiParent = Me
            vMPKarticaArtiklaUpit.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub


    Private Sub btnVPKarticaArtiklaSimple_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPKarticaArtiklaSimple.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Same as the handler above, but built with the KarticaRMSimple caller kind.
            Dim vMPKarticaArtiklaUpit As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.KarticaRMSimple)
            vMPKarticaArtiklaUpit.myVS = VrsteSkladista.VeleprodajnoSkladiste
            vMPKarticaArtiklaUpit.MdiParent = Me
            vMPKarticaArtiklaUpit.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnVPKarticeArtikala_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPKarticeArtikala.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' The multi-card form RMKarticeUpitnaForm has no constructor argument; only myVS tells
            ' the three groups apart.
            Dim vMPKarticeArtikalaUpit As New RMKarticeUpitnaForm()
            vMPKarticeArtikalaUpit.myVS = VrsteSkladista.VeleprodajnoSkladiste
            vMPKarticeArtikalaUpit.MdiParent = Me
            vMPKarticeArtikalaUpit.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ' MP
    Private Sub btnMPKarticaArtikla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPKarticaArtikla.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Retail full card.
            Dim vMPKarticaArtiklaUpit As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.KarticaRM)
            vMPKarticaArtiklaUpit.myVS = VrsteSkladista.MaloprodajnoSkladiste
            vMPKarticaArtiklaUpit.MdiParent = Me
            vMPKarticaArtiklaUpit.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnMPKarticaArtiklaSimple_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPKarticaArtiklaSimple.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Retail simple card.
            Dim vMPKarticaArtiklaUpit As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.KarticaRMSimple)
            vMPKarticaArtiklaUpit.myVS = VrsteSkladista.MaloprodajnoSkladiste
            vMPKarticaArtiklaUpit.MdiParent = Me
            vMPKarticaArtiklaUpit.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnMPKarticeArtikala_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPKarticeArtikala.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Retail multi-card window.
            Dim vMPKarticeArtikalaUpit As New RMKarticeUpitnaForm()
            vMPKarticeArtikalaUpit.myVS = VrsteSkladista.MaloprodajnoSkladiste
            vMPKarticeArtikalaUpit.MdiParent = Me
            vMPKarticeArtikalaUpit.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ' PRO
    Private Sub btnPROKarticaArtikla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROKarticaArtikla.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Production full card.
            Dim vMPKarticaArtiklaUpit As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.KarticaRM)
            vMPKarticaArtiklaUpit.myVS = VrsteSkladista.ProizvodnoSkladiste
            vMPKarticaArtiklaUpit.MdiParent = Me
            vMPKarticaArtiklaUpit.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnPROKarticaArtiklaSimple_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROKarticaArtiklaSimple.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Production simple card.
            Dim vMPKarticaArtiklaUpit As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.KarticaRMSimple)
            vMPKarticaArtiklaUpit.myVS = VrsteSkladista.ProizvodnoSkladiste
            vMPKarticaArtiklaUpit.MdiParent = Me
            vMPKarticaArtiklaUpit.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnPROKarticeArtikala_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROKarticeArtikala.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Production multi-card window.
            Dim vMPKarticeArtikalaUpit As New RMKarticeUpitnaForm()
            vMPKarticeArtikalaUpit.myVS = VrsteSkladista.ProizvodnoSkladiste
            vMPKarticeArtikalaUpit.MdiParent = Me
            vMPKarticeArtikalaUpit.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    '**********************************************************************************************************************
    'Promet artikala
    ' VP
    Private Sub btnVPPrometArtikala_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPPrometArtikala.ItemClick
        ' The variable is declared before the online check but only assigned and used inside it,
        ' so on the offline path it stays Nothing and is never touched.
        Dim fPromet As RMPrometArtikalaUpitna
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            fPromet = New RMPrometArtikalaUpitna()
            ' The turnover handlers differ only in the myVS value set here before Show.
            fPromet.myVS = VrsteSkladista.VeleprodajnoSkladiste
            fPromet.MdiParent = Me
            fPromet.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ' MP
    Private Sub btnMPPrometArtikala_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPPrometArtikala.ItemClick
        Dim fPromet As RMPrometArtikalaUpitna
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            fPromet = New RMPrometArtikalaUpitna()
            ' Retail variant.
            fPromet.myVS = VrsteSkladista.MaloprodajnoSkladiste
            fPromet.MdiParent = Me
            fPromet.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ' PRO
    Private Sub btnPROPrometArtikala_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROPrometArtikala.ItemClick
        Dim fPromet As RMPrometArtikalaUpitna
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            fPromet = New RMPrometArtikalaUpitna()
            ' Production variant.
            fPromet.myVS = VrsteSkladista.ProizvodnoSkladiste
            fPromet.MdiParent = Me
            fPromet.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '********************************************************************************************************************************************
    ' Stanje zaliha
    ' PRO
    Private Sub btnPROLagerLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROLagerLista.ItemClick
        ' The stock list handlers need the online state and set myVS before Show; the retail
        ' variant also preselects a price option.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fStanjeZaliha As RMLagerUpitnaForm
            fStanjeZaliha = New RMLagerUpitnaForm()
            fStanjeZaliha.myVS = VrsteSkladista.ProizvodnoSkladiste
            fStanjeZaliha.MdiParent = Me
            fStanjeZaliha.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ' MP
    Private Sub btnMPLagerLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPLagerLista.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fStanjeZaliha As RMLagerUpitnaForm
            fStanjeZaliha = New RMLagerUpitnaForm()
            fStanjeZaliha.myVS = VrsteSkladista.MaloprodajnoSkladiste
            ' Only the retail stock list changes the price radio group, selecting index 2 on the
            ' form's rgCijene control before the window is shown; the wholesale and production
            ' variants keep the form's default selection.
            fStanjeZaliha.rgCijene.SelectedIndex = 2
            fStanjeZaliha.MdiParent = Me
            fStanjeZaliha.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ' VP
    Private Sub btnVPLagerLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPLagerLista.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fStanjeZaliha As RMLagerUpitnaForm
            fStanjeZaliha = New RMLagerUpitnaForm()
            ' Wholesale variant without the price preselection.
            fStanjeZaliha.myVS = VrsteSkladista.VeleprodajnoSkladiste
            fStanjeZaliha.MdiParent = Me
            fStanjeZaliha.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '********************************************************************************************************************************************
    ' POS blagajna
    ' MP
    Private Sub btnMPPOS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPPOS.ItemClick
        ' The archive-database block applies only in the online state: online with GL_PRO = 0
        ' shows the warning and returns, while offline with GL_PRO = 0 skips this check and goes
        ' on to open the POS window. This is the reverse of the other handlers, which open nothing
        ' when offline.
        If gOnlineOffLine = OnlineOffLine.OnLine AndAlso GL_PRO = 0 Then
            WarningMessage("Arhivska baza! Nije moguće kreirati nove dokumente.")
            Exit Sub
        End If

        ' With an undefined POS licence kind, a selection window is opened instead of a till. It
        ' is built anew on each click and is not kept in a field.
        If POSKasaVrsta = POSKasaLicenca.NEDEFINIRANA Then
            ' The caller kind mainForma and the argument -1 are fixed for this menu path.
            Dim fg As New POSFormUpitna(POSFormUpitna.Pozivalac.mainForma, -1)
            fg.MdiParent = Me
            fg.Show()
        Else
            ' Every licence case except RESTORAN runs the same steps on the shared fPOSKasa field
            ' with POSForm; RESTORAN uses fTouchPOS with TouchPOSForm, so the two kinds of till
            ' never share a field.
            Select Case POSKasaVrsta
                Case POSKasaLicenca.APOTEKA
                    ' Single-instance rule: a till is built only while the field is Nothing. While
                    ' the field holds a reference, a further click creates nothing and does not
                    ' show or focus the existing window.
                    If fPOSKasa Is Nothing Then
                        fPOSKasa = New POSForm(POSKasaPuniEkran)
                        ' POSKasaPuniEkran is also passed to the constructor. When it is False the
                        ' till opens as an ordinary MDI child of this form; when it is True it
                        ' opens as a separate owned window.
                        If POSKasaPuniEkran = False Then
                            fPOSKasa.MdiParent = Me
                            fPOSKasa.Show()
                        Else
                            ' The full-screen till is not an MDI child, so it gets its own
                            ' minimize box and taskbar entry, is sized to the primary screen's
                            ' working area (the screen minus the taskbar), and is shown with
                            ' Show(Me) so this form owns it.
                            fPOSKasa.MinimizeBox = True
                            fPOSKasa.ShowInTaskbar = True
                            fPOSKasa.Size = My.Computer.Screen.WorkingArea.Size
                            fPOSKasa.Show(Me)
                        End If
                    End If
                ' PUMPE follows exactly the same steps as APOTEKA.
                Case POSKasaLicenca.PUMPE
                    If fPOSKasa Is Nothing Then
                        fPOSKasa = New POSForm(POSKasaPuniEkran)
                        If POSKasaPuniEkran = False Then
                            fPOSKasa.MdiParent = Me
                            fPOSKasa.Show()
                        Else
                            fPOSKasa.MinimizeBox = True
                            fPOSKasa.ShowInTaskbar = True
                            fPOSKasa.Size = My.Computer.Screen.WorkingArea.Size
                            fPOSKasa.Show(Me)
                        End If
                    End If
                ' The restaurant licence uses the touch POS window and its own field, but the
                ' windowed and full-screen branches are the same as for POSForm.
                Case POSKasaLicenca.RESTORAN
                    If fTouchPOS Is Nothing Then
                        fTouchPOS = New TouchPOSForm(POSKasaPuniEkran)
                        If POSKasaPuniEkran = False Then
                            fTouchPOS.MdiParent = Me
                            fTouchPOS.Show()
                        Else
                            ' Full-screen touch till: owned by this form, given a taskbar entry
                            ' and sized to the primary screen's working area.
                            fTouchPOS.MinimizeBox = True
                            fTouchPOS.ShowInTaskbar = True
                            fTouchPOS.Size = My.Computer.Screen.WorkingArea.Size
                            fTouchPOS.Show(Me)
                        End If
                    End If

                ' TRGOVACKA follows the same steps as APOTEKA.
                Case POSKasaLicenca.TRGOVACKA
                    If fPOSKasa Is Nothing Then
                        fPOSKasa = New POSForm(POSKasaPuniEkran)
                        If POSKasaPuniEkran = False Then
                            fPOSKasa.MdiParent = Me
                            fPOSKasa.Show()
                        Else
                            fPOSKasa.MinimizeBox = True
                            fPOSKasa.ShowInTaskbar = True
                            fPOSKasa.Size = My.Computer.Screen.WorkingArea.Size
                            fPOSKasa.Show(Me)
                        End If
                    End If

                ' NOVATRGOVACKA follows the same steps as APOTEKA.
                Case POSKasaLicenca.NOVATRGOVACKA
                    If fPOSKasa Is Nothing Then
                        fPOSKasa = New POSForm(POSKasaPuniEkran)
                        If POSKasaPuniEkran = False Then
                            fPOSKasa.MdiParent = Me
                            fPOSKasa.Show()
                        Else
                            fPOSKasa.MinimizeBox = True
                            fPOSKasa.ShowInTaskbar = True
                            fPOSKasa.Size = My.Computer.Screen.WorkingArea.Size
                            fPOSKasa.Show(Me)
                        End If
                    End If

                ' Any other defined licence value also falls back to POSForm in fPOSKasa, so only
                ' RESTORAN changes which window class is used.
                Case Else
                    If fPOSKasa Is Nothing Then
                        fPOSKasa = New POSForm(POSKasaPuniEkran)
                        If POSKasaPuniEkran = False Then
                            fPOSKasa.MdiParent = Me
                            fPOSKasa.Show()
                        Else
                            fPOSKasa.MinimizeBox = True
                            fPOSKasa.ShowInTaskbar = True
                            fPOSKasa.Size = My.Computer.Screen.WorkingArea.Size
                            fPOSKasa.Show(Me)
                        End If
                    End If
            End Select
        End If

    End Sub

End Class
