' Decides which ribbon pages the main form shows and which commands it enables. One routine walks
' every page, group and item link and enables each command by the signed-in user's rights in
' company gFirmaGUID. A second shows or hides pages and some commands by the GL_ license flags and
' per-menu rights. A third sets an offline layout from the license flags alone, without reading
' any rights. The function pass and the license pass both write Enabled on some of the same
' buttons (ordering, statistics, exports, the AL items), so whichever runs last decides their
' state.
Imports DevExpress.XtraBars

Partial Public Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Jeziki 
    Private WithEvents Jeziki As BarCheckItem
    ''' <summary>
    ''' Walks every item link placed directly in a group of every page of RibonAplikacije and hands
    ''' each one to DefinicijaPravaPoFunkcijiStavka. A sub-item is also passed to
    ''' DefinicijaPravaPoFunkcijiIzvjestaji first. The three system items are then set from the
    ''' Sistemski right.
    ''' </summary>
    Friend Sub DefinicijaPravaPoFunkciji()
        'Primjena ugovorenih prava po Funkciji
        Dim vBarBase As BarItem
        Dim vBarSubItem As BarSubItem
        ' Only links sitting directly in a page group are visited here; links inside a sub-item's
        ' own menu reach the rules only through DefinicijaPravaPoFunkcijiIzvjestaji.
        For Each vRPage As DevExpress.XtraBars.Ribbon.RibbonPage In RibonAplikacije.Pages
            For Each RPGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup In vRPage.Groups
                For Each vBarItemLink As BarItemLink In RPGroup.ItemLinks
                    Dim vBarItemName As String = vBarItemLink.Item.Name
                    vBarBase = vBarItemLink.Item
                    ' Only an item whose runtime type is exactly BarSubItem matches this full-name
                    ' test, so a type derived from it is not passed on. The sub-item also still
                    ' goes through DefinicijaPravaPoFunkcijiStavka by its own name.
                    If vBarBase.GetType.FullName = "DevExpress.XtraBars.BarSubItem" Then
                        ' Assigning a BarItem to a BarSubItem variable is an implicit narrowing
                        ' conversion, which compiles only with Option Strict Off; the full-name
                        ' test above ensures the object really is a BarSubItem.
                        vBarSubItem = vBarBase
                        DefinicijaPravaPoFunkcijiIzvjestaji(vBarSubItem)
                    End If
                    DefinicijaPravaPoFunkcijiStavka(vBarItemLink)
                Next vBarItemLink
            Next RPGroup
        Next
        'kraj definisanje prava pristupa stavkama menija sa tabom Sistemski
        If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
            ' A Sistemski value of 0 disables log, admin manager and my-company, and any other
            ' value enables all three. They are addressed by field, so they change whether or not
            ' their links were found in the loop.
            OsnovniLog.Enabled = False
            OsnovniAdminManager.Enabled = False
            OsnovniMojaFirma.Enabled = False
        Else
            OsnovniLog.Enabled = True
            OsnovniAdminManager.Enabled = True
            OsnovniMojaFirma.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Enables one ribbon command by the signed-in user's rights in company gFirmaGUID, for the
    ''' commands of the groups and of their report menus alike.
    ''' </summary>
    Private Sub DefinicijaPravaPoFunkcijiStavka(ByVal vBarItemLink As BarItemLink)
                    Dim vBarItemName As String = vBarItemLink.Item.Name
                    ' Matching is by the item's Name string, and the first Case that contains the
                    ' name wins. An item whose name is in no Case keeps its current Enabled state,
                    ' so unlisted commands are never touched here.
                    Select Case vBarItemName
                        Case btnVPFakture.Name, btnMPFakture.Name, btnPROFakture.Name
                            ' Most rules follow this pattern: a right of 0 disables the command,
                            ' and any other value, including negatives, enables it.
                            If GetUser.UserRights(gFirmaGUID).Racuni = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPPredracuni.Name, btnMPPredracuni.Name, btnPROPredracuni.Name
                            If GetUser.UserRights(gFirmaGUID).Predracuni = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPKalkulacije.Name, btnMPKalkulacije.Name, btnPROKalkulacije.Name
                            If GetUser.UserRights(gFirmaGUID).Kalkulacije = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPPrijenosnice.Name, btnMPPrijenosnice.Name, btnPROPrijenosnice.Name
                            If GetUser.UserRights(gFirmaGUID).Prijenosnice = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPOstaliDokumenti.Name, btnMPOstaliDokumenti.Name, btnPROOstaliDokumenti.Name
                            If GetUser.UserRights(gFirmaGUID).OstaliDokumenti = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPCjenovnik.Name, btnMPCjenovnik.Name, btnPROCjenovnik.Name
                            If GetUser.UserRights(gFirmaGUID).Cjenovnici = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPDefinicijaSkladista.Name, btnMPDefinicijaSkladista.Name, btnPRODefinicijaSkladista.Name
                            If GetUser.UserRights(gFirmaGUID).DefSkladista = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnMPNivelacija.Name
                            If GetUser.UserRights(gFirmaGUID).Nivelacije = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPInventura.Name, btnMPInventura.Name, btnPROInventura.Name
                            If GetUser.UserRights(gFirmaGUID).Inventure = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPUprosjecenjeNC.Name, btnMPUprosjecenjeNC.Name, btnPROUprosjecenjeNC.Name
                            If GetUser.UserRights(gFirmaGUID).Uprosjecenje = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        ' One PovratNaloga right guards the return commands of several pages (VP,
                        ' MP, PRO, GK, SS, FU and incoming invoices) together.
                        Case btnVPPovratNaloga.Name, btnMPPovratnaloga.Name, btnPROPovratNaloga.Name, GKPovratNaloga.Name, btnSSPovrat.Name, btnFUPovrat.Name, btnPovratUlazneFakture.Name
                            If GetUser.UserRights(gFirmaGUID).PovratNaloga = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case GKUnosPodataka.Name, GKOstaliDokumentiMenu.Name
                            ' GK works as a graded level. Customers are blocked at 0 and 2,
                            ' suppliers at 0 and 1, other partners below 3, reports and GK tools
                            ' below 4, and data entry below 5. For example, GK=1 enables only
                            ' customers, GK=2 only suppliers, GK=3 both plus other partners, and
                            ' GK=4 adds the reports.
                            If GetUser.UserRights(gFirmaGUID).GK < 5 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case GKKupciMenu.Name
                            ' Or does not short-circuit, so UserRights is read twice here even
                            ' when the first test is already true.
                            If GetUser.UserRights(gFirmaGUID).GK = 0 Or GetUser.UserRights(gFirmaGUID).GK = 2 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case GKDobavljaciMenu.Name
                            If GetUser.UserRights(gFirmaGUID).GK = 0 Or GetUser.UserRights(gFirmaGUID).GK = 1 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case GKOstaliPartneriMenu.Name
                            If GetUser.UserRights(gFirmaGUID).GK < 3 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case gkKUF.Name, gkKIF.Name, gkPDVPrijava.Name, GKOstaliIzvjestaji.Name, gkElektroKUFKIF.Name
                            If GetUser.UserRights(gFirmaGUID).GK < 4 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case GKBrzaKartica.Name, GKKarticerazne.Name, GKBrutoBilans.Name, GKKontaPromet.Name, btnGKNalozi.Name, GKKarticeKonta.Name
                            If GetUser.UserRights(gFirmaGUID).GK < 4 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnGKStatistika.Name, btnGKGodisnjiObrasci.Name, GKCesija.Name, GKKompencacija.Name, btnGKObrti.Name
                            If GetUser.UserRights(gFirmaGUID).GK < 4 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPStatistika.Name, btnMPStatistika.Name, btnPROStatistika.Name
                            If GetUser.UserRights(gFirmaGUID).mnuStat = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case ALCjeneDobavljaca.Name
                            ' Both rights must reach 5. Kalkulacije=5 with Cjenovnici=4 still
                            ' disables supplier prices.
                            If GetUser.UserRights(gFirmaGUID).Kalkulacije < 5 Or GetUser.UserRights(gFirmaGUID).Cjenovnici < 5 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnPRORadniNalozi.Name, btnPRONormativi.Name, ALRascjepi.Name
                            If GetUser.UserRights(gFirmaGUID).RadniNalozi = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case SIFPoslovnePolitike.Name, SIFPoslovnePolitikeDOB.Name, SIFPoslovnePolitikeInterne.Name
                            If GetUser.UserRights(gFirmaGUID).Profit < 1 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnMPPOS.Name
                            If GetUser.UserRights(gFirmaGUID).ELPOS = 0 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                            'Naručivanje
                        Case btnVPNarudzbeKupaca.Name, btnMPNarudzbeKupaca.Name, btnPRONarudzbeKupaca.Name
                            ' Pravo1 splits ordering: 1 enables customer orders only, 2 supplier
                            ' orders only, and 3 or more both. At 0 both are disabled.
                            If GetUser.UserRights(gFirmaGUID).Pravo1 = 0 OrElse GetUser.UserRights(gFirmaGUID).Pravo1 = 2 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnVPNaruzbeDobavljaca.Name, btnMPNaruzbeDobavljaca.Name, btnPRONarudzbeDobavljaca.Name
                            If GetUser.UserRights(gFirmaGUID).Pravo1 < 2 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                            'Isporuka
                        Case ALIsporuke.Name
                            ' Deliveries need a Racuni level of 5 or more, whereas the invoice
                            ' buttons above need only a nonzero Racuni.
                            If GetUser.UserRights(gFirmaGUID).Racuni < 5 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case btnPLAExporti.Name, btnPLAGodisnji.Name
                            ' Pravo2 drives three different cut-offs. Exports and annual need 4 or
                            ' more, statistics is disabled only at 1 to 3, and evidence is
                            ' disabled only at exactly 4. For example, Pravo2=0 leaves exports off
                            ' but statistics and evidence on, while Pravo2=4 turns exports and
                            ' statistics on and evidence off.
                            If GetUser.UserRights(gFirmaGUID).Pravo2 < 4 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                            'Statistika
                        Case btnPLAStatistika.Name
                            If GetUser.UserRights(gFirmaGUID).Pravo2 = 1 OrElse GetUser.UserRights(gFirmaGUID).Pravo2 = 2 OrElse GetUser.UserRights(gFirmaGUID).Pravo2 = 3 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                            'Evidencija Koristenja
                        Case btnPLAEvidencija.Name
                            If GetUser.UserRights(gFirmaGUID).Pravo2 = 4 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If
                        Case SIFVauceri.Name
                            If GetUser.UserRights(gFirmaGUID).Profit < 1 Then
                                vBarItemLink.Item.Enabled = False
                            Else
                                vBarItemLink.Item.Enabled = True
                            End If

                    End Select
    End Sub
    ''' <summary>
    ''' Applies the license flags GL_FIN, GL_ROBNO, GL_PRO, GL_HOTEL, GL_REAL, GL_BUILD and
    ''' GL_SERVISI. A zero flag hides its pages. Pages are found in RibonAplikacije.Pages by their
    ''' Text caption, so renaming a page's caption changes which entry is looked up.
    ''' </summary>
    Friend Sub DefinicijaPravaPoLicenci()

        If GL_FIN = 0 Then
            RibonAplikacije.Pages(rpGK.Text).Visible = False
            RibonAplikacije.Pages(rpSiS.Text).Visible = False
            RibonAplikacije.Pages(rpPLACE.Text).Visible = False
            RibonAplikacije.Pages(rpFU.Text).Visible = False
        Else

            ' A page is only ever made visible here when its menu right is nonzero. A zero right
            ' leaves Visible as it already was rather than hiding the page.
            If GetUser.UserRights(gFirmaGUID).mnuGK <> 0 Then
                RibonAplikacije.Pages(rpGK.Text).Visible = True
            End If
            If GetUser.UserRights(gFirmaGUID).mnuSS <> 0 Then
                RibonAplikacije.Pages(rpSiS.Text).Visible = True
            End If
            If GetUser.UserRights(gFirmaGUID).mnuTravel <> 0 Then
                RibonAplikacije.Pages(rpFU.Text).Visible = True
                ' The FU group shown here does not always stay visible. The GL_ROBNO branch below
                ' hides it again, and a zero GL_PRO hides the whole FU page, because later blocks
                ' overwrite earlier ones.
                rpFU.Groups(rpgFU.Name).Visible = True
            End If
            If GetUser.UserRights(gFirmaGUID).mnuPlate <> 0 Then
                RibonAplikacije.Pages(rpPLACE.Text).Visible = True
            End If
        End If

        If GL_ROBNO = 0 Then
            RibonAplikacije.Pages(rpVP.Text).Visible = False
            RibonAplikacije.Pages(rpMP.Text).Visible = False

            RibonAplikacije.Pages(rpPRO.Text).Visible = False
            rpSIF.Groups(rpgSIFRobno.Name).Visible = False
            ' Without the robno license these three AL commands are disabled directly. A later
            ' function pass can enable them again from Racuni, Kalkulacije, Cjenovnici or
            ' RadniNalozi.
            ALCjeneDobavljaca.Enabled = False
            ALIsporuke.Enabled = False
            ALRascjepi.Enabled = False
        Else
            ' With the robno license the FU group is hidden even if mnuTravel just showed it.
            rpFU.Groups(rpgFU.Name).Visible = False
            rpSIF.Groups(rpgSIFRobno.Name).Visible = True
            If GetUser.UserRights(gFirmaGUID).mnuVP <> 0 Then
                RibonAplikacije.Pages(rpVP.Text).Visible = True
            End If
            If GetUser.UserRights(gFirmaGUID).mnuMP <> 0 Then
                RibonAplikacije.Pages(rpMP.Text).Visible = True
            End If
            If GetUser.UserRights(gFirmaGUID).mnuPRO <> 0 Then
                RibonAplikacije.Pages(rpPRO.Text).Visible = True
            End If
        End If

        ' A zero GL_PRO hides the PRO and FU pages even if the blocks above showed them, and
        ' disables statistics, exports and all ordering buttons.
        If GL_PRO = 0 Then
            btnGKStatistika.Enabled = False
            btnPLAStatistika.Enabled = False
            RibonAplikacije.Pages(rpFU.Text).Visible = False
            btnPLAExporti.Enabled = False
            RibonAplikacije.Pages(rpPRO.Text).Visible = False
            btnVPNarudzbeKupaca.Enabled = False
            btnVPNaruzbeDobavljaca.Enabled = False
            btnMPNarudzbeKupaca.Enabled = False
            btnMPNaruzbeDobavljaca.Enabled = False
            btnPRONarudzbeKupaca.Enabled = False
            btnPRONarudzbeDobavljaca.Enabled = False
        Else

            ' This branch repeats the GK and Pravo1 thresholds used in
            ' DefinicijaPravaPoFunkcijiStavka, so these buttons end the same whichever pass runs
            ' last. btnPLAStatistika and btnPLAExporti are not re-enabled here.
            If GetUser.UserRights(gFirmaGUID).GK < 4 Then
                btnGKStatistika.Enabled = False
            Else
                btnGKStatistika.Enabled = True
            End If



            If GetUser.UserRights(gFirmaGUID).Pravo1 < 2 Then
                btnVPNaruzbeDobavljaca.Enabled = False
                btnMPNaruzbeDobavljaca.Enabled = False
                btnPRONarudzbeDobavljaca.Enabled = False
            Else
                btnVPNaruzbeDobavljaca.Enabled = True
                btnMPNaruzbeDobavljaca.Enabled = True
                btnPRONarudzbeDobavljaca.Enabled = True
            End If

            If GetUser.UserRights(gFirmaGUID).Pravo1 = 0 OrElse GetUser.UserRights(gFirmaGUID).Pravo1 = 2 Then
                btnVPNarudzbeKupaca.Enabled = False
                btnMPNarudzbeKupaca.Enabled = False
                btnPRONarudzbeKupaca.Enabled = False
            Else
                btnVPNarudzbeKupaca.Enabled = True
                btnMPNarudzbeKupaca.Enabled = True
                btnPRONarudzbeKupaca.Enabled = True
            End If

        End If

        ' These four pages are only hidden when their flag is 0. A nonzero flag leaves them as
        ' they are, and no user right is checked for them.
        If GL_HOTEL = 0 Then
            RibonAplikacije.Pages(rpHOTEL.Text).Visible = False
        End If
        If GL_REAL = 0 Then
            RibonAplikacije.Pages(rpREAL.Text).Visible = False
        End If
        If GL_BUILD = 0 Then
            RibonAplikacije.Pages(rpBuild.Text).Visible = False
        End If
        If GL_SERVISI = 0 Then
            RibonAplikacije.Pages(rpSERVISI.Text).Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Sets the offline layout from GL_FIN and GL_ROBNO alone, without reading any user right. The
    ''' PLACE page is hidden in both branches, and hotel, real-estate, build and service pages are
    ''' always hidden. rpFU is not touched here.
    ''' </summary>
    Friend Sub DefinicijaPravaUOffLineNacinu()
        If GL_FIN = 0 Then
            RibonAplikacije.Pages(rpGK.Text).Visible = False
            RibonAplikacije.Pages(rpSiS.Text).Visible = False
            RibonAplikacije.Pages(rpPLACE.Text).Visible = False
        Else
            RibonAplikacije.Pages(rpGK.Text).Visible = True
            RibonAplikacije.Pages(rpSiS.Text).Visible = True
            RibonAplikacije.Pages(rpPLACE.Text).Visible = False
        End If

        If GL_ROBNO = 0 Then
            RibonAplikacije.Pages(rpVP.Text).Visible = False
            RibonAplikacije.Pages(rpMP.Text).Visible = False

            RibonAplikacije.Pages(rpPRO.Text).Visible = False
            rpSIF.Groups(rpgSIFRobno.Name).Visible = False
        Else
            ' Unlike the license pass, a nonzero GL_ROBNO shows the VP, MP and PRO pages
            ' unconditionally, and a zero GL_PRO is not consulted.
            RibonAplikacije.Pages(rpVP.Text).Visible = True
            RibonAplikacije.Pages(rpMP.Text).Visible = True

            RibonAplikacije.Pages(rpPRO.Text).Visible = True
            rpSIF.Groups(rpgSIFRobno.Name).Visible = True
        End If
        RibonAplikacije.Pages(rpHOTEL.Text).Visible = False
        RibonAplikacije.Pages(rpREAL.Text).Visible = False
        RibonAplikacije.Pages(rpBuild.Text).Visible = False
        RibonAplikacije.Pages(rpSERVISI.Text).Visible = False

    End Sub
End Class
