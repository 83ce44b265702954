' Opens report, inquiry and payroll windows from the ribbon, together with the hotel setup forms
' and a to-do panel toggle, as children of MainForm. Warehouse report buttons come in groups of up
' to three, for wholesale, retail and production. In each group the buttons build the same form
' type and differ only in the warehouse type they pass through an object initializer. Among the
' payroll buttons only the salary calculation is guarded, by user rights, and the hotel setup
' buttons need a selected property. The to-do toggle flips gShowTodo, stores it in the current
' user's registry and shows or closes the form held in fToDo.
Imports LineWin
Imports Microsoft.Win32
Imports LineWin.modConstants

Partial Public Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region "Events"

    ''' <summary>
    ''' Every warehouse handler follows one rule: the form opens only when gOnlineOffLine is exactly
    ''' 1. Any other value shows the offline notice and opens nothing. Each click creates a new form
    ''' instance, so several copies of the same report can be open at once. Where used, the
    ''' hourglass is set before the form is built, so it covers the form's own loading.
    ''' </summary>
    Private Sub btnMPUlaziPoDobavljacima_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPUlaziPoDobavljacima.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            ' Among the warehouse report buttons, only these first four and the three reversi
            ' buttons call SetHourGlass; the realisation, FZO, old stock and other reports below
            ' open without it.
            modPomocneFunkcije.SetHourGlass(True)


            ' myPosiljalac chooses the supplier card or the customer card, and myVS chooses the
            ' warehouse type. These four buttons differ only in that pair of values.
            Dim Frm = New RMProdajaNabavkaUpitnaForm With {
                .myPosiljalac = KarticePosiljalac.KarticaDobavljaca,
                .myVS = VrsteSkladista.MaloprodajnoSkladiste,
                .MdiParent = Me
                }
            ' The With initializer assigns its properties right after the constructor, so
            ' myPosiljalac, myVS and MdiParent are all set before Show runs.
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Customer-card variant of the supplier button above, still for the retail warehouse.
    ''' </summary>
    Private Sub btnMPProdajaPoKupcima_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPProdajaPoKupcima.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            modPomocneFunkcije.SetHourGlass(True)

            Dim Frm = New RMProdajaNabavkaUpitnaForm With {
                .myPosiljalac = KarticePosiljalac.KarticaKupca,
                .myVS = VrsteSkladista.MaloprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Production warehouse with the supplier card. Together with the next handler this completes
    ''' the four combinations of card kind and warehouse type.
    ''' </summary>
    Private Sub btnPROUlaziPoDobavljacima_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROUlaziPoDobavljacima.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            modPomocneFunkcije.SetHourGlass(True)


            Dim Frm = New RMProdajaNabavkaUpitnaForm With {
                .myPosiljalac = KarticePosiljalac.KarticaDobavljaca,
                .myVS = VrsteSkladista.ProizvodnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production warehouse with the customer card; only the two initializer values differ from the
    ''' previous handlers.
    ''' </summary>
    Private Sub btnPROProdajaPoKupcima_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROProdajaPoKupcima.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            modPomocneFunkcije.SetHourGlass(True)


            Dim Frm = New RMProdajaNabavkaUpitnaForm With {
                .myPosiljalac = KarticePosiljalac.KarticaKupca,
                .myVS = VrsteSkladista.ProizvodnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' The realisation report has wholesale, retail and production buttons that differ only in
    ''' myVS, and none of them sets the hourglass.
    ''' </summary>
    Private Sub btnVPRealizacija_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPRealizacija.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMRealizacijaUpitna With {
                .myVS = VrsteSkladista.VeleprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Retail realisation: the same form as the wholesale button, with the retail warehouse type.
    ''' </summary>
    Private Sub btnMPRealizacija_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPRealizacija.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMRealizacijaUpitna With {
                .myVS = VrsteSkladista.MaloprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production realisation completes the set of three.
    ''' </summary>
    Private Sub btnPRORealizacija_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPRORealizacija.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMRealizacijaUpitna With {
                .myVS = VrsteSkladista.ProizvodnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Wholesale old-stock report. Its retail and production buttons come after the FZO group but
    ''' build the same form type.
    ''' </summary>
    Private Sub btnVPStareZalihe_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPStareZalihe.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMStareZaliheUpitnaForm With {
                .myVS = VrsteSkladista.VeleprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    Private Sub btnVPFZO_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPFZO.ItemClick
        ' The FZO form gets no warehouse type, so the wholesale, retail and production buttons all
        ' open it the same way.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' UpitnaFZOForm is created with only MdiParent set, so its initializer has no
            ' warehouse value to change between buttons.
            Dim Frm = New UpitnaFZOForm With {
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Same as the wholesale FZO handler, line for line.
    ''' </summary>
    Private Sub btnMPFZO_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPFZO.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New UpitnaFZOForm With {
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Same as the other two FZO handlers, line for line.
    ''' </summary>
    Private Sub btnPROFZO_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROFZO.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New UpitnaFZOForm With {
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Retail old-stock report, with only myVS changed from the wholesale one.
    ''' </summary>
    Private Sub btnMPStareZalihe_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPStareZalihe.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMStareZaliheUpitnaForm With {
                .myVS = VrsteSkladista.MaloprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production old-stock report, completing the three warehouse types.
    ''' </summary>
    Private Sub btnPROStareZalihe_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROStareZalihe.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMStareZaliheUpitnaForm With {
                .myVS = VrsteSkladista.ProizvodnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' PomocniDokumentiForm takes the warehouse type in a property named vrstaSkladista, not myVS,
    ''' so a myVS line copied from a neighbouring handler would not fit this form.
    ''' </summary>
    Private Sub btnVPPomDok_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPPomDok.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New PomocniDokumentiForm With {
                .vrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste,
                .MdiParent = Me
            }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Retail auxiliary documents; only vrstaSkladista differs.
    ''' </summary>
    Private Sub btnMPPomDok_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPPomDok.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New PomocniDokumentiForm With {
                .vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste,
                .MdiParent = Me
            }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production auxiliary documents, the third of the group.
    ''' </summary>
    Private Sub btnPROPomDok_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROPomDok.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New PomocniDokumentiForm With {
                .vrstaSkladista = VrsteSkladista.ProizvodnoSkladiste,
                .MdiParent = Me
            }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Shift turnover has only a retail button; no wholesale or production variant is handled in
    ''' this file.
    ''' </summary>
    Private Sub btnMPPrometSmjene_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPPrometSmjene.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New PrometSmjeneUpitna With {
                .myVS = VrsteSkladista.MaloprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' The payment-method pivot comes in all three warehouse types, retail first here.
    ''' </summary>
    Private Sub btnMPPivotNacinPlacanja_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPPivotNacinPlacanja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMUpitnaPivotSmjene With {
                .myVS = VrsteSkladista.MaloprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Wholesale payment-method pivot, the same form with a different myVS.
    ''' </summary>
    Private Sub btnVPPivotNacinPlacanja_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPPivotNacinPlacanja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMUpitnaPivotSmjene With {
                .myVS = VrsteSkladista.VeleprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production payment-method pivot completes the group.
    ''' </summary>
    Private Sub btnPROPivotNacinPlacanja_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROPivotNacinPlacanja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMUpitnaPivotSmjene With {
                .myVS = VrsteSkladista.ProizvodnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' The IKUL form has a wholesale and a retail button but no production one.
    ''' </summary>
    Private Sub btnVPIKULObrazac_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPIKULObrazac.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMUpitna3PoljaForm With {
                .myVS = VrsteSkladista.VeleprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Retail IKUL form; only myVS differs from the wholesale handler.
    ''' </summary>
    Private Sub btnMPObrazacIKUL_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPObrazacIKUL.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMUpitna3PoljaForm With {
                .myVS = VrsteSkladista.MaloprodajnoSkladiste,
                .MdiParent = Me
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' These goods-card initializers list MdiParent before myVS. Both are assigned before Show, so
    ''' the order makes no difference.
    ''' </summary>
    Private Sub btnMPKarticeRobe_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPKarticeRobe.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMKarticeRobeUpitna With {
                .MdiParent = Me,
                .myVS = VrsteSkladista.MaloprodajnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Wholesale goods cards, with the same form and a different myVS.
    ''' </summary>
    Private Sub btnVPKarticeRobe_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPKarticeRobe.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMKarticeRobeUpitna With {
                .MdiParent = Me,
                .myVS = VrsteSkladista.VeleprodajnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production goods cards complete the three.
    ''' </summary>
    Private Sub btnPROKarticeRobe_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROKarticeRobe.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMKarticeRobeUpitna With {
                .MdiParent = Me,
                .myVS = VrsteSkladista.ProizvodnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Kalo report: three buttons, one per warehouse type, each building a fresh RMKaloUpitna.
    ''' </summary>
    Private Sub btnVPKalo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPKalo.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMKaloUpitna With {
                .MdiParent = Me,
                .myVS = VrsteSkladista.VeleprodajnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Retail kalo, same form as the wholesale one.
    ''' </summary>
    Private Sub btnMPKalo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPKalo.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMKaloUpitna With {
                .MdiParent = Me,
                .myVS = VrsteSkladista.MaloprodajnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production kalo, the last of its group.
    ''' </summary>
    Private Sub btnPROKalo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROKalo.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMKaloUpitna With {
                .MdiParent = Me,
                .myVS = VrsteSkladista.ProizvodnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnVPRok_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPRok.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' RMRokUpitna takes a VrsteSkladistaID value, not the VrsteSkladista value most other
            ' forms here use. Keep the enum that matches the form's myVS type when adding cases.
            Dim Frm = New RMRokUpitna With {
                .MdiParent = Me,
                .myVS = VrsteSkladistaID.Veleprodajno
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Retail variant; the ID enum member here is Maloprodajno, not MaloprodajnoSkladiste.
    ''' </summary>
    Private Sub btnMPRok_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPRok.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMRokUpitna With {
                .MdiParent = Me,
                .myVS = VrsteSkladistaID.Maloprodajno
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production variant uses VrsteSkladistaID.Proizvodno for the same reason.
    ''' </summary>
    Private Sub btnPRORok_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPRORok.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMRokUpitna With {
                .MdiParent = Me,
                .myVS = VrsteSkladistaID.Proizvodno
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Articles by manufacturer use the VrsteSkladista enum again, unlike the expiry and discount
    ''' reports.
    ''' </summary>
    Private Sub btnVPArtikliPoProizvodjacu_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPArtikliPoProizvodjacu.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New ArtikliPoProizvodjacu With {
                .MdiParent = Me,
                .myVS = VrsteSkladista.VeleprodajnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Retail articles by manufacturer, with only myVS changed.
    ''' </summary>
    Private Sub btnMPArtikliPoProizvodjacu_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPArtikliPoProizvodjacu.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New ArtikliPoProizvodjacu With {
                .MdiParent = Me,
                .myVS = VrsteSkladista.MaloprodajnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production articles by manufacturer complete the group.
    ''' </summary>
    Private Sub btnPROArtikliPoProizvodjacu_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROArtikliPoProizvodjacu.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New ArtikliPoProizvodjacu With {
                .MdiParent = Me,
                .myVS = VrsteSkladista.ProizvodnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnVPPopusti_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPPopusti.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' PopustiForm also takes VrsteSkladistaID values, like the expiry report, not
            ' VrsteSkladista.
            Dim Frm = New PopustiForm With {
                .MdiParent = Me,
                .myVS = VrsteSkladistaID.Veleprodajno
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Retail discounts, again with a VrsteSkladistaID member.
    ''' </summary>
    Private Sub btnMPPopusti_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPPopusti.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New PopustiForm With {
                .MdiParent = Me,
                .myVS = VrsteSkladistaID.Maloprodajno
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production discounts use VrsteSkladistaID.Proizvodno.
    ''' </summary>
    Private Sub btnPROPopusti_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROPopusti.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New PopustiForm With {
                .MdiParent = Me,
                .myVS = VrsteSkladistaID.Proizvodno
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnVPTopArtikli_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPTopArtikli.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' All three top-articles buttons pass the same myPosiljalac value; only myVS changes
            ' between them.
            Dim Frm = New RMUpitnaTopArtikli With {
                .MdiParent = Me,
                .myPosiljalac = 1007,
                .myVS = VrsteSkladista.VeleprodajnoSkladiste
            }
            Frm.Show()

        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Retail top articles, with the same myPosiljalac as the other two.
    ''' </summary>
    Private Sub btnMPTopArtikli_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPTopArtikli.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMUpitnaTopArtikli With {
                .MdiParent = Me,
                .myPosiljalac = 1007,
                .myVS = VrsteSkladista.MaloprodajnoSkladiste
            }
            Frm.Show()

        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production top articles complete the group.
    ''' </summary>
    Private Sub btnPROTopArtikli_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROTopArtikli.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Frm = New RMUpitnaTopArtikli With {
                .MdiParent = Me,
                .myPosiljalac = 1007,
                .myVS = VrsteSkladista.ProizvodnoSkladiste
            }
            Frm.Show()

        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnPROInventuraStanje_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROInventuraStanje.ItemClick
        ' Only a production button exists for this inventory state report.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' myVS is given here as a plain number, not as an enum member like the other handlers
            ' use.
            Dim Frm = New InventuraStanjeUpitna With {
                .MdiParent = Me,
                .myVS = 3
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

#Region "Reversi"
    Private Sub btnVPReversi_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVPReversi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The hourglass is set before the ReversiForm is built, as in the first four report
            ' handlers.
            modPomocneFunkcije.SetHourGlass(True)
            ' ReversiForm receives the warehouse type through _vrstaSkladista, not myVS, unlike
            ' most forms in this file.
            Dim Frm = New ReversiForm With {
                .MdiParent = Me,
                ._vrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Retail reversi, with only _vrstaSkladista changed.
    ''' </summary>
    Private Sub btnMPReversi_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMPReversi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            modPomocneFunkcije.SetHourGlass(True)
            Dim Frm = New ReversiForm With {
                .MdiParent = Me,
                ._vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Production reversi, the third of the group.
    ''' </summary>
    Private Sub btnPROReversi_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPROReversi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            modPomocneFunkcije.SetHourGlass(True)
            Dim Frm = New ReversiForm With {
                .MdiParent = Me,
                ._vrstaSkladista = VrsteSkladista.ProizvodnoSkladiste
                }
            Frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

#End Region


#Region "Plate"

    Private Sub btnPlateObracun_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPlateObracun.ItemClick
        ' Two checks, both against the rights for the current gFirmaGUID. mnuPlate must be above
        ' zero, and Pravo2 must be 0, 4 or 5. Any other combination returns silently, with no
        ' message and no hourglass.
        If GetUser.UserRights(gFirmaGUID).mnuPlate > 0 Then
            ' UserRights(gFirmaGUID) is looked up again for each comparison, up to four times.
            ' Example: with mnuPlate 2 and Pravo2 4 the form opens. With mnuPlate 2 and Pravo2 1,
            ' or with mnuPlate 0 whatever Pravo2 holds, the handler ends having done nothing.
            If GetUser.UserRights(gFirmaGUID).Pravo2 = 0 OrElse GetUser.UserRights(gFirmaGUID).Pravo2 = 4 OrElse GetUser.UserRights(gFirmaGUID).Pravo2 = 5 Then

                modPomocneFunkcije.SetHourGlass(True)
                Dim Frm = New ObracunPlataForm With {
                    .MdiParent = Me}
                Frm.Show()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Unlike the salary calculation, this and the other payroll buttons below open with no rights
    ''' check and no online check.
    ''' </summary>
    Private Sub btnPLAExporti_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAExporti.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New PlateUpitnaExporti With {
            .MdiParent = Me}
        Frm.Show()
    End Sub

    Private Sub btnPLAGodisnji_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAGodisnji.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        ' The same yearly form serves two buttons. myPosiljalac is 0 here and 1 for the contracts
        ' yearly button further down; that value is the only difference between them.
        Dim Frm = New PlateupitnaGodForm With {
            .myPosiljalac = 0,
            .MdiParent = Me}
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Payroll statistics, records, bases, allowances and loans each build a new window on each
    ''' click with only MdiParent set, so several copies can be open at once.
    ''' </summary>
    Private Sub btnPLAStatistika_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAStatistika.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New PlateStatistikaForm With {
            .MdiParent = Me}
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Records window, with the same plain shape.
    ''' </summary>
    Private Sub btnPLAEvidencija_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAEvidencija.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New PlateEvidencijaForm With {
            .MdiParent = Me}
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Bases window, with the same plain shape.
    ''' </summary>
    Private Sub btnPLAOsnovice_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAOsnovice.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New PlateOsnoviceForm With {
            .MdiParent = Me}
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Allowances window, with the same plain shape.
    ''' </summary>
    Private Sub btnPLADodaci_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLADodaci.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New PlateDodaciForm With {
            .MdiParent = Me}
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Loans window, the last of this run of plain payroll forms.
    ''' </summary>
    Private Sub btnPLAKrediti_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAKrediti.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New PlateKreditiForm With {
            .MdiParent = Me}
        Frm.Show()
    End Sub

    ''' <summary>
    ''' The employee list opens PartneriForm in Radnici mode and sets no MdiParent, so it appears as
    ''' a separate top-level window, not inside this main window.
    ''' </summary>
    Private Sub btnPLAZaposleni_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAZaposleni.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        ' PartneriForm gets its mode through the constructor and PosiljalacVrijednost through the
        ' initializer; "/" is the only caller value passed besides Radnici.
        Dim Frm = New PartneriForm(PartneriFormMode.Radnici) With {
            .PosiljalacVrijednost = "/"}
        Frm.Show()
    End Sub

    Private Sub btnPLAUgovori_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAUgovori.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        ' Contracts, their yearly view, the volunteer calculation and contract statistics follow
        ' the plain payroll shape: hourglass, a new form, MdiParent, then Show.
        Dim Frm = New UgovoriODForm With {
            .MdiParent = Me}
        Frm.Show()
    End Sub
    Private Sub btnPLAUgovGodisnji_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAUgovGodisnji.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        ' Here myPosiljalac is 1, which separates the contracts yearly view from the salary yearly
        ' view that passes 0.
        Dim Frm = New PlateupitnaGodForm With {
            .myPosiljalac = 1,
            .MdiParent = Me}
        Frm.Show()
    End Sub

    ''' <summary>
    ''' The volunteer calculation opens without the rights check that guards the salary calculation.
    ''' </summary>
    Private Sub btnVOLObracun_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVOLObracun.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New VolonteriForm With {
            .MdiParent = Me}
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Contract statistics open as a new window on each click.
    ''' </summary>
    Private Sub btnPLAUgovoriStatistika_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPLAUgovoriStatistika.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New PlateUgovoriStatistikaForm With {
            .MdiParent = Me}
        Frm.Show()
    End Sub

#End Region

#End Region

#Region "ToDo"
    Private Sub btnToDo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnToDo.ItemClick
        ' Flips the saved flag and the button icon together: image 9 marks the panel as hidden and
        ' 10 as shown. The icon must stay in step with gShowTodo, because the next click reads the
        ' flag, not the icon.
        If gShowTodo Then
            ' Example: with the panel on, gShowTodo is True, so this click sets image 9, stores
            ' False and closes fToDo. The next click sets image 10, stores True and shows or
            ' raises the form.
            btnToDo.ImageIndex = 9
            gShowTodo = False
        Else
            btnToDo.ImageIndex = 10
            gShowTodo = True
        End If

        ' The key is opened writable (made on a user's first click) because SetValue needs write access. SetValue with a Boolean
        ' stores the text "True" or "False" as a string value, not a DWORD, so anything reading
        ' ShowToDo back must parse text.
        Dim rkey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\lorneTra\BelneRio")
        ' The value lives under HKEY_CURRENT_USER, so each Windows account keeps its own to-do
        ' setting.
        Try
            ' The new state is written before the form is shown or closed, so the stored setting
            ' follows the button even if showing or closing the panel fails afterwards.
            rkey.SetValue("ShowToDo", gShowTodo)
        Catch ex As Exception
            ' A failure in SetValue leaves the handler here once Finally has closed the key. By
            ' then gShowTodo and the icon have already changed, and the show or close step below
            ' does not run.
            Throw ex
        Finally
            ' Closing here releases the key handle on both the success path and the failure path.
            rkey.Close()
        End Try

        If gShowTodo Then
            If fToDo Is Nothing Then
                fToDo = New ToDoForm With {
                    .MdiParent = Me}
                fToDo.Show()
            Else
                fToDo.BringToFront()
            End If
        Else
            ' Turning the panel off only closes the existing form. If fToDo is Nothing there is
            ' nothing to do, and the flag is still saved as False.
            If fToDo IsNot Nothing Then
                fToDo.Close()
            End If
        End If
    End Sub

#End Region

#Region "Hotel"

    Private Sub hotKategorijeSoba_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotKategorijeSoba.ItemClick
        ' Every hotel form except the object list requires a selected object. While
        ' gHotel_ObjekatID is empty, the handler shows the hotel warning and exits before the
        ' hourglass is set, so the cursor is left unchanged.
        If gHotel_ObjekatID = "" Then
            modPomocneFunkcije.SetHotelWarining()
            Exit Sub
        End If
        modPomocneFunkcije.SetHourGlass(True)
        ' Room categories, room types and rooms each open a new window on each click once a
        ' property is selected.
        Dim Frm = New SobeKategorijeForm With {
            .MdiParent = Me
            }
        Frm.Show()

    End Sub

    ''' <summary>
    ''' Room types follow the same guard and shape as room categories.
    ''' </summary>
    Private Sub hotTipoviSoba_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotTipoviSoba.ItemClick
        If gHotel_ObjekatID = "" Then
            modPomocneFunkcije.SetHotelWarining()
            Exit Sub
        End If
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New SobeTipoviForm With {
            .MdiParent = Me
            }
        Frm.Show()
    End Sub

    ''' <summary>
    ''' There is no object check here, so the object list opens even while gHotel_ObjekatID is
    ''' empty.
    ''' </summary>
    Private Sub hotObjekti_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotObjekti.ItemClick
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New ObjektiForm With {
            .MdiParent = Me
            }
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Rooms use the same property guard, and the hourglass is set only after it passes.
    ''' </summary>
    Private Sub hotSobe_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotSobe.ItemClick
        If gHotel_ObjekatID = "" Then
            modPomocneFunkcije.SetHotelWarining()
            Exit Sub
        End If
        modPomocneFunkcije.SetHourGlass(True)
        Dim Frm = New SobeForm With {
            .MdiParent = Me
            }
        Frm.Show()
    End Sub

    Private Sub hotRezervacija_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotRezervacija.ItemClick
        If gHotel_ObjekatID = "" Then
            modPomocneFunkcije.SetHotelWarining()
            Exit Sub
        End If

        modPomocneFunkcije.SetHourGlass(True)
        ' The reservation and check-in buttons open the same visit window. Only MyVrstaPoziva
        ' differs between them: Rezervacija here, WalkIn for check-in.
        Dim Frm = New PosjeteSingleWin With {
            .MdiParent = Me,
            .MyVrstaPoziva = modPosjete.PosjetaVrstaPoziva.Rezervacija
            }
        ' PosjeteSingleWin is built on each click, so a reservation window and a walk-in window
        ' can be open at the same time.
        Frm.Show()
    End Sub

    Private Sub hotCheckIn_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotCheckIn.ItemClick
        If gHotel_ObjekatID = "" Then
            modPomocneFunkcije.SetHotelWarining()
            Exit Sub
        End If

        modPomocneFunkcije.SetHourGlass(True)
        ' WalkIn mode; everything else matches the reservation handler above.
        Dim Frm = New PosjeteSingleWin With {
            .MdiParent = Me,
            .MyVrstaPoziva = modPosjete.PosjetaVrstaPoziva.WalkIn
            }
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Events need a chosen property like the other hotel setup forms and open a new window on each
    ''' click.
    ''' </summary>
    Private Sub hotEvents_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotEvents.ItemClick
        If gHotel_ObjekatID = "" Then
            modPomocneFunkcije.SetHotelWarining()
            Exit Sub
        End If

        modPomocneFunkcije.SetHourGlass(True)
        ' myPosiljalac is set to an empty string here, while other forms in this file pass numbers
        ' or enum values for a member with the same name.
        Dim Frm = New EventsForm With {
            .MdiParent = Me,
            .myPosiljalac = ""
            }
        Frm.Show()
    End Sub
#End Region

End Class
