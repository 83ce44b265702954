' Opens the query, report and order windows of the main form for the wholesale, retail and
' production stores, with one click handler per menu button. Each handler checks gOnlineOffLine at
' click time. When online, it builds a new form, sets the properties that choose the store and the
' view or document kind, attaches the form as an MDI child of this window and shows it. When
' offline, it only calls OpcijaNijeDostupnaUOffLine. Apart from reading that flag, the handlers
' share no state and write no field of this class. The three statistics buttons also call
' ImaLicencuSTATPrivate to choose between two screens, and most other query screens turn on the
' hourglass through SetHourGlass before the form is built.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports LineWin.modPrint
Imports DevExpress.XtraEditors

Partial Public Class MainForm

    '===================================================
    Private Sub btnVPTKU_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPTKU.ItemClick
        ' Every handler in this file starts with the same check. Only a value of exactly 1 counts
        ' as online. Any other value, including 0, shows the offline notice and opens nothing, so
        ' keep this check ahead of any form creation.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Each click builds a new form instance, so clicking the button again opens a second
            ' independent window rather than bringing the first one forward.
            Dim VPTKU As New RMTrgKnjigeUpitnaForm
            ' The wholesale store is the first half of the (store, view) pair explained below.
            ' Every trade-book handler in this file passes a VrsteSkladista member here, never a
            ' plain number.
            VPTKU.myVS = VrsteSkladista.VeleprodajnoSkladiste
            ' The trade-book screen is told apart only by myPozivalac together with myVS. This
            ' button uses 3 with the wholesale store, and the retail and production buttons reuse
            ' 3 with their own store, so the pair, not the number alone, picks the view.
            VPTKU.myPozivalac = 3
            ' MdiParent must be assigned before Show so the window opens as a child inside the
            ' main window, not as a separate top-level form.
            VPTKU.MdiParent = Me
            ' All properties are set before Show because Show raises the form's Load event. A
            ' value assigned after this call would not be seen by code that runs on load.
            VPTKU.Show()
        Else
            ' The notice is the only feedback offline. No form is created, so this path changes no
            ' window state.
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPTKV_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPTKV.ItemClick
        ' The online flag is read when the button is clicked and is not kept between clicks, so a
        ' change to gOnlineOffLine takes effect on the next click of any button in this file.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Same form class as the wholesale button above. Each click again creates a separate
            ' instance with its own property values, so two windows opened from these two buttons
            ' do not affect each other.
            Dim formVPTKV As New RMTrgKnjigeUpitnaForm
            formVPTKV.myVS = VrsteSkladista.VeleprodajnoSkladiste
            ' Same form and store as the wholesale button above; only myPozivalac differs, 1
            ' instead of 3.
            formVPTKV.myPozivalac = 1
            ' Attaching to Me before Show keeps this window inside the main MDI area. Every
            ' handler in this file sets MdiParent to Me ahead of its Show call.
            formVPTKV.MdiParent = Me
            formVPTKV.Show()
        Else
            ' Offline, the button shows only the notice, so repeated clicks never leave hidden or
            ' half-configured forms behind.
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPTKM_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPTKM.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' A new instance is created on each click, as in the wholesale handlers, so the retail
            ' view can be open more than once at the same time.
            Dim MPTK As New RMTrgKnjigeUpitnaForm
            MPTK.myVS = VrsteSkladista.MaloprodajnoSkladiste
            ' The pair (MaloprodajnoSkladiste, 2) comes only from this button. No other store is
            ' given 2 here: wholesale and production get only 1 and 3.
            MPTK.myPozivalac = 2
            MPTK.MdiParent = Me
            MPTK.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPTKK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPTKK.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The retail handlers reuse the local name MPTK. Each one is a separate local
            ' variable, so the windows they open are unrelated objects.
            Dim MPTK As New RMTrgKnjigeUpitnaForm
            MPTK.myVS = VrsteSkladista.MaloprodajnoSkladiste
            ' Retail has two further trade-book views, 21 here and 22 in the next handler, that
            ' the wholesale and production buttons do not offer.
            MPTK.myPozivalac = 21
            MPTK.MdiParent = Me
            MPTK.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPTKKU_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPTKKU.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim MPTK As New RMTrgKnjigeUpitnaForm
            MPTK.myVS = VrsteSkladista.MaloprodajnoSkladiste
            ' Worked set for retail: this store receives 2, 21, 22 and 3. Wholesale and production
            ' each receive only 1 and 3, so 21 and 22 never arrive with another store from this
            ' window.
            MPTK.myPozivalac = 22
            MPTK.MdiParent = Me
            MPTK.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPTKU_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPTKU.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim MPTK As New RMTrgKnjigeUpitnaForm
            MPTK.myVS = VrsteSkladista.MaloprodajnoSkladiste
            ' 3 is the one view number set for all three stores: (VeleprodajnoSkladiste, 3),
            ' (MaloprodajnoSkladiste, 3) and (ProizvodnoSkladiste, 3), each from its own button.
            MPTK.myPozivalac = 3
            MPTK.MdiParent = Me
            MPTK.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROTKV_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROTKV.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Production matches wholesale: 1 here and 3 in the next handler, the same two numbers
            ' the wholesale buttons pass, with only the store value changed.
            Dim PROTK As New RMTrgKnjigeUpitnaForm
            PROTK.myVS = VrsteSkladista.ProizvodnoSkladiste
            PROTK.myPozivalac = 1
            PROTK.MdiParent = Me
            PROTK.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROTKU_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROTKU.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim PROTK As New RMTrgKnjigeUpitnaForm
            PROTK.myVS = VrsteSkladista.ProizvodnoSkladiste
            ' Production with 3. Compared with btnVPTKU, the only assignment that differs is the
            ' store passed in myVS.
            PROTK.myPozivalac = 3
            PROTK.MdiParent = Me
            PROTK.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROStatistika_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROStatistika.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The licence decides which screen opens. With it, the shared statistics screen opens
            ' and is given no store, so all three statistics buttons open the same screen. Without
            ' it, the goods-card pivot opens instead, limited to the store set below.
            If ImaLicencuSTATPrivate() Then
                ' The licensed screen gets no property before Show, so nothing passed here tells
                ' it which of the three statistics buttons opened it.
                Dim STAT As New StatistikaRMForm
                STAT.MdiParent = Me
                STAT.Show()
            Else
                Dim formKARTICEROBNO As New KarticeRobnoPivot
                ' myPosiljalac is 0 for all three fallback pivots; only myVS differs between them.
                formKARTICEROBNO.myPosiljalac = 0
                ' Fallback for the production button: the goods-card pivot is limited to the
                ' production store through myVS.
                formKARTICEROBNO.myVS = VrsteSkladista.ProizvodnoSkladiste
                formKARTICEROBNO.MdiParent = Me
                formKARTICEROBNO.Show()
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPStatistika_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPStatistika.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The online test runs first, so offline the licence is not checked at all. When
            ' online, ImaLicencuSTATPrivate is called once per click, and its result only selects
            ' which form class is built.
            If ImaLicencuSTATPrivate() Then
                Dim STAT As New StatistikaRMForm
                STAT.MdiParent = Me
                STAT.Show()
            Else
                Dim formKARTICEROBNO As New KarticeRobnoPivot
                formKARTICEROBNO.myPosiljalac = 0
                ' Retail fallback. Apart from MaloprodajnoSkladiste, it matches the production
                ' fallback line for line.
                formKARTICEROBNO.myVS = VrsteSkladista.MaloprodajnoSkladiste
                formKARTICEROBNO.MdiParent = Me
                formKARTICEROBNO.Show()
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPStatistika_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPStatistika.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Same two-way branch as the other statistics buttons. With the licence, all three
            ' buttons produce identical StatistikaRMForm windows; without it, they produce pivots
            ' that differ only in the store.
            If ImaLicencuSTATPrivate() Then
                Dim STAT As New StatistikaRMForm
                STAT.MdiParent = Me
                STAT.Show()
            Else
                Dim formKARTICEROBNO As New KarticeRobnoPivot
                formKARTICEROBNO.myPosiljalac = 0
                ' Wholesale fallback, which completes the three pivots: (0, Proizvodno), (0,
                ' Maloprodajno) and (0, Veleprodajno) for myPosiljalac and myVS.
                formKARTICEROBNO.myVS = VrsteSkladista.VeleprodajnoSkladiste
                formKARTICEROBNO.MdiParent = Me
                formKARTICEROBNO.Show()
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPRONaloziKnjizenja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPRONaloziKnjizenja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The hourglass is switched on before the form is built, because creating and loading
            ' a query form can take a while. This handler only turns it on and nothing here turns
            ' it off. Handlers that skip this call (trade books, statistics, payment methods,
            ' standards) open without the busy cursor.
            SetHourGlass(True)
            ' The posting-order form takes only the store, which is all that separates the three
            ' posting-order buttons.
            Dim formPRONALOZI As New RMUpitnaNaloziForm
            ' In the posting-order handlers, MdiParent is assigned before myVS, whereas most
            ' handlers set their store or mode first. In both cases every assignment still
            ' precedes Show.
            formPRONALOZI.MdiParent = Me
            formPRONALOZI.myVS = VrsteSkladista.ProizvodnoSkladiste
            formPRONALOZI.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPNaloziKnjizenja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPNaloziKnjizenja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The hourglass is switched on before construction, as in the production posting-order
            ' handler. The retail form differs from that one only in myVS.
            SetHourGlass(True)
            Dim formMPNALOZI As New RMUpitnaNaloziForm
            formMPNALOZI.MdiParent = Me
            formMPNALOZI.myVS = VrsteSkladista.MaloprodajnoSkladiste
            formMPNALOZI.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPNaloziKnjizenja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPNaloziKnjizenja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Wholesale posting orders follow the same sequence again, with VeleprodajnoSkladiste
            ' in place of the other two stores.
            Dim formVPNALOZI As New RMUpitnaNaloziForm
            formVPNALOZI.MdiParent = Me
            formVPNALOZI.myVS = VrsteSkladista.VeleprodajnoSkladiste
            formVPNALOZI.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROPrometFaktura_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROPrometFaktura.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim formPRMFakture As New PrometFakturaUpitnaForm
            ' One query form serves invoices, pro-formas and calculations for all three stores.
            ' The document kind in myPosiljalac and the store in myVS are set as a pair, for
            ' example ProizvodneFakture with ProizvodnoSkladiste. When copying a handler, change
            ' both to the same store.
            formPRMFakture.myPosiljalac = VrsteDokumenata.ProizvodneFakture
            ' The production invoice pair is (ProizvodneFakture, ProizvodnoSkladiste). The retail
            ' and wholesale invoice handlers below change both values together to their own store.
            formPRMFakture.myVS = VrsteSkladista.ProizvodnoSkladiste
            formPRMFakture.MdiParent = Me
            formPRMFakture.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPPrometFaktura_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPPrometFaktura.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim formMPRMFakture As New PrometFakturaUpitnaForm
            ' The retail invoice pair is MaloprodajneFakture with MaloprodajnoSkladiste. Mixing a
            ' retail document kind with another store would ask the form for a combination no
            ' button here produces.
            formMPRMFakture.myPosiljalac = VrsteDokumenata.MaloprodajneFakture
            formMPRMFakture.myVS = VrsteSkladista.MaloprodajnoSkladiste
            formMPRMFakture.MdiParent = Me
            formMPRMFakture.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPPrometFaktura_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPPrometFaktura.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim formVPRMFakture As New PrometFakturaUpitnaForm
            ' The wholesale invoice pair is VeleprodajneFakture with VeleprodajnoSkladiste.
            formVPRMFakture.myPosiljalac = VrsteDokumenata.VeleprodajneFakture
            formVPRMFakture.myVS = VrsteSkladista.VeleprodajnoSkladiste
            formVPRMFakture.MdiParent = Me
            formVPRMFakture.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPPrometPredracuna_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPPrometPredracuna.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim formVPRMPREDRACUNI As New PrometFakturaUpitnaForm
            ' Pro-formas reuse the invoice query form, and only the document kind changes. Here
            ' VeleprodajniPredracuni is paired with the wholesale store.
            formVPRMPREDRACUNI.myPosiljalac = VrsteDokumenata.VeleprodajniPredracuni
            formVPRMPREDRACUNI.myVS = VrsteSkladista.VeleprodajnoSkladiste
            formVPRMPREDRACUNI.MdiParent = Me
            formVPRMPREDRACUNI.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPPrometPredracuna_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPPrometPredracuna.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim formMPRMPREDRACUNI As New PrometFakturaUpitnaForm
            ' Retail pro-forma pair: the store stays matched to the Maloprodajni document kind.
            formMPRMPREDRACUNI.myPosiljalac = VrsteDokumenata.MaloprodajniPredracuni
            formMPRMPREDRACUNI.myVS = VrsteSkladista.MaloprodajnoSkladiste
            formMPRMPREDRACUNI.MdiParent = Me
            formMPRMPREDRACUNI.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROPrometPredracuna_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROPrometPredracuna.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim formPRORMPREDRACUNI As New PrometFakturaUpitnaForm
            ' Production pro-forma pair: ProizvodniPredracuni with ProizvodnoSkladiste.
            formPRORMPREDRACUNI.myPosiljalac = VrsteDokumenata.ProizvodniPredracuni
            formPRORMPREDRACUNI.myVS = VrsteSkladista.ProizvodnoSkladiste
            formPRORMPREDRACUNI.MdiParent = Me
            formPRORMPREDRACUNI.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROMinMax_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROMinMax.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' The mode goes into the constructor, while the store is set afterwards, so the mode
            ' is fixed once the form exists. The same form serves stock limits here and material
            ' state in the production material handler.
            Dim formPROMINMax As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.MinimumMaximum)
            ' The store is set after construction. For the stock-limit screen, the three buttons
            ' differ only in this value; the constructor argument is always MinimumMaximum.
            formPROMINMax.myVS = VrsteSkladista.ProizvodnoSkladiste
            formPROMINMax.MdiParent = Me
            formPROMINMax.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPMinMax_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPMinMax.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Retail stock limits: same constructor mode, with MaloprodajnoSkladiste.
            Dim formMPMINMAX As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.MinimumMaximum)
            formMPMINMAX.myVS = VrsteSkladista.MaloprodajnoSkladiste
            formMPMINMAX.MdiParent = Me
            formMPMINMAX.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPMinMax_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPMinMax.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Wholesale stock limits: same constructor mode, with VeleprodajnoSkladiste.
            Dim formVPMINMAX As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.MinimumMaximum)
            formVPMINMAX.myVS = VrsteSkladista.VeleprodajnoSkladiste
            formVPMINMAX.MdiParent = Me
            formVPMINMAX.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROPrometKalkulacija_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROPrometKalkulacija.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim formPROPrometKalk As New PrometFakturaUpitnaForm
            ' Calculations are the third document family on PrometFakturaUpitnaForm. Production
            ' passes ProizvodneKalkulacije with the production store.
            formPROPrometKalk.myPosiljalac = VrsteDokumenata.ProizvodneKalkulacije
            formPROPrometKalk.myVS = VrsteSkladista.ProizvodnoSkladiste
            formPROPrometKalk.MdiParent = Me
            formPROPrometKalk.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPPrometKalkulacija_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPPrometKalkulacija.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim formMPPrometKalk As New PrometFakturaUpitnaForm
            ' Retail calculations: MaloprodajneKalkulacije with MaloprodajnoSkladiste, with the
            ' two changed together as for invoices and pro-formas.
            formMPPrometKalk.myPosiljalac = VrsteDokumenata.MaloprodajneKalkulacije
            formMPPrometKalk.myVS = VrsteSkladista.MaloprodajnoSkladiste
            formMPPrometKalk.MdiParent = Me
            formMPPrometKalk.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPPrometKalkulacija_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPPrometKalkulacija.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim formVPPrometKalk As New PrometFakturaUpitnaForm
            ' Wholesale calculations: VeleprodajneKalkulacije with VeleprodajnoSkladiste.
            formVPPrometKalk.myPosiljalac = VrsteDokumenata.VeleprodajneKalkulacije
            formVPPrometKalk.myVS = VrsteSkladista.VeleprodajnoSkladiste
            formVPPrometKalk.MdiParent = Me
            formVPPrometKalk.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROStanjeMaterijala_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROStanjeMaterijala.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' In this file, StanjeMaterijala is passed only from this production button. No retail
            ' or wholesale handler here opens the material-state mode.
            Dim formPROStanjeMat As New RMKarticaUpitnaForm(RMKarticaUpitnaForm.Pozivalac.StanjeMaterijala)
            formPROStanjeMat.myVS = VrsteSkladista.ProizvodnoSkladiste
            formPROStanjeMat.MdiParent = Me
            formPROStanjeMat.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Opens the consumed-material query for production. Like the licensed statistics screen, this
    ''' form gets no property before Show, so anything it filters on is decided inside
    ''' UtroseniMaterijalPRO itself.
    ''' </summary>
    Private Sub btnPROUtroseniMaterijal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROUtroseniMaterijal.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frmUtroseniMaterijalPRO As New UtroseniMaterijalPRO()
            frmUtroseniMaterijalPRO.MdiParent = Me
            frmUtroseniMaterijalPRO.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPNarudzbeKupaca_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPNarudzbeKupaca.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormVPNKUPCA As New RMNarudzbeKupacaForm
            ' Customer orders pass both the store and the document kind. Retail passes
            ' NarudzbeOdKupacaMal, while the wholesale and production buttons both pass
            ' NarudzbeOdKupacaVel.
            FormVPNKUPCA._vrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste
            ' Here the store is assigned before the document kind, while the supplier-order
            ' handlers assign the document kind first. Both still come before Show.
            FormVPNKUPCA._vrstaDokumenta = VrsteDokumenata.NarudzbeOdKupacaVel
            FormVPNKUPCA.MdiParent = Me
            FormVPNKUPCA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPNaruzbeDobavljaca_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPNaruzbeDobavljaca.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Supplier orders open NarudzbeDobavForm, a different class from the customer-order
            ' form, though both receive the same two underscore-named properties.
            Dim FormVPNDOBAV As New NarudzbeDobavForm
            ' Supplier orders use NarudzbePremaDobavljacima for every store, so only
            ' _vrstaSkladista tells the three buttons apart.
            FormVPNDOBAV._vrstaDokumenta = VrsteDokumenata.NarudzbePremaDobavljacima
            ' Wholesale store. The retail and production supplier-order handlers below repeat
            ' these lines with their own store.
            FormVPNDOBAV._vrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste
            FormVPNDOBAV.MdiParent = Me
            FormVPNDOBAV.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPNarudzbeKupaca_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPNarudzbeKupaca.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormMPNKUPCA As New RMNarudzbeKupacaForm
            ' Retail customer orders pair MaloprodajnoSkladiste with NarudzbeOdKupacaMal. This is
            ' the only handler in this file that passes the Mal kind.
            FormMPNKUPCA._vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste
            FormMPNKUPCA._vrstaDokumenta = VrsteDokumenata.NarudzbeOdKupacaMal
            FormMPNKUPCA.MdiParent = Me
            FormMPNKUPCA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPNaruzbeDobavljaca_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPNaruzbeDobavljaca.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormMPNDOBAV As New NarudzbeDobavForm
            ' Retail supplier orders keep NarudzbePremaDobavljacima and change only
            ' _vrstaSkladista.
            FormMPNDOBAV._vrstaDokumenta = VrsteDokumenata.NarudzbePremaDobavljacima
            FormMPNDOBAV._vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste
            FormMPNDOBAV.MdiParent = Me
            FormMPNDOBAV.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPRONarudzbeKupaca_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPRONarudzbeKupaca.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormPRONKUPCA As New RMNarudzbeKupacaForm
            FormPRONKUPCA._vrstaSkladista = VrsteSkladista.ProizvodnoSkladiste
            ' Worked example: production sends (ProizvodnoSkladiste, NarudzbeOdKupacaVel) and
            ' wholesale sends (VeleprodajnoSkladiste, NarudzbeOdKupacaVel), so only the store
            ' separates these two windows.
            FormPRONKUPCA._vrstaDokumenta = VrsteDokumenata.NarudzbeOdKupacaVel
            FormPRONKUPCA.MdiParent = Me
            FormPRONKUPCA.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPRONarudzbeDobavljaca_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPRONarudzbeDobavljaca.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormPRONDOBAV As New NarudzbeDobavForm
            FormPRONDOBAV._vrstaDokumenta = VrsteDokumenata.NarudzbePremaDobavljacima
            ' Production supplier orders: the third store for the same supplier document kind.
            FormPRONDOBAV._vrstaSkladista = VrsteSkladista.ProizvodnoSkladiste
            FormPRONDOBAV.MdiParent = Me
            FormPRONDOBAV.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPRONarucenoIsporuceno_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPRONarucenoIsporuceno.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormNARUCISPO As New RMNarucIsporucUpitnaForm
            ' The ordered-versus-delivered form takes only the store; the three buttons differ in
            ' nothing else.
            FormNARUCISPO.myVS = VrsteSkladista.ProizvodnoSkladiste
            FormNARUCISPO.MdiParent = Me
            FormNARUCISPO.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROUgovori_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROUgovori.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Contracts query. This plain button sets only myVS and leaves VI at whatever value
            ' the form starts with.
            Dim FormUltraUpitna As New RMUpitnaUgovoriZENDELOR
            FormUltraUpitna.myVS = VrsteSkladista.ProizvodnoSkladiste
            FormUltraUpitna.MdiParent = Me
            FormUltraUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROUgovoriKonta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROUgovoriKonta.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormUltraUpitna As New RMUpitnaUgovoriZENDELOR
            FormUltraUpitna.myVS = VrsteSkladista.ProizvodnoSkladiste
            ' Setting VI to 1 is the only difference from the plain contracts button for the same
            ' store. The plain button leaves VI unset.
            FormUltraUpitna.VI = 1
            FormUltraUpitna.MdiParent = Me
            FormUltraUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPNarucenoIsporuceno_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPNarucenoIsporuceno.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormNARUCISPO As New RMNarucIsporucUpitnaForm
            ' Retail ordered-versus-delivered query: the same steps as the production handler,
            ' with MaloprodajnoSkladiste.
            FormNARUCISPO.myVS = VrsteSkladista.MaloprodajnoSkladiste
            FormNARUCISPO.MdiParent = Me
            FormNARUCISPO.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPUgovori_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPUgovori.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormUltraUpitna As New RMUpitnaUgovoriZENDELOR
            ' Retail contracts without VI. It is paired with the accounts button below, which adds
            ' VI = 1 to the same store.
            FormUltraUpitna.myVS = VrsteSkladista.MaloprodajnoSkladiste
            FormUltraUpitna.MdiParent = Me
            FormUltraUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPUgovoriKonta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPUgovoriKonta.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormUltraUpitna As New RMUpitnaUgovoriZENDELOR
            FormUltraUpitna.myVS = VrsteSkladista.MaloprodajnoSkladiste
            ' VI = 1 with the retail store gives the accounts variant, as the same assignment does
            ' for production and wholesale.
            FormUltraUpitna.VI = 1
            FormUltraUpitna.MdiParent = Me
            FormUltraUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPNarucenoIsporuceno_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPNarucenoIsporuceno.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormNARUCISPO As New RMNarucIsporucUpitnaForm
            ' Wholesale ordered-versus-delivered query, which completes the set of three stores on
            ' RMNarucIsporucUpitnaForm.
            FormNARUCISPO.myVS = VrsteSkladista.VeleprodajnoSkladiste
            FormNARUCISPO.MdiParent = Me
            FormNARUCISPO.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPUgovori_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPUgovori.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormUltraUpitna As New RMUpitnaUgovoriZENDELOR
            ' Wholesale contracts without VI: (VeleprodajnoSkladiste, VI unset).
            FormUltraUpitna.myVS = VrsteSkladista.VeleprodajnoSkladiste
            FormUltraUpitna.MdiParent = Me
            FormUltraUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPUgovoriKonta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPUgovoriKonta.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormUltraUpitna As New RMUpitnaUgovoriZENDELOR
            FormUltraUpitna.myVS = VrsteSkladista.VeleprodajnoSkladiste
            ' Wholesale accounts variant: (VeleprodajnoSkladiste, VI = 1), compared with the plain
            ' handler above, where VI is not assigned.
            FormUltraUpitna.VI = 1
            FormUltraUpitna.MdiParent = Me
            FormUltraUpitna.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPZbirneFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPZbirneFakture.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Summary invoices take only the store, so the three summary-invoice buttons differ
            ' only in myVS.
            Dim FormZBFAK As New RMZbirneFaktureUpitnaForm
            FormZBFAK.myVS = VrsteSkladista.VeleprodajnoSkladiste
            FormZBFAK.MdiParent = Me
            FormZBFAK.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPZbirneFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPZbirneFakture.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormZBFAK As New RMZbirneFaktureUpitnaForm
            ' Retail summary invoices: MaloprodajnoSkladiste is the only value passed.
            FormZBFAK.myVS = VrsteSkladista.MaloprodajnoSkladiste
            FormZBFAK.MdiParent = Me
            FormZBFAK.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROZbirneFakture_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROZbirneFakture.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormZBFAK As New RMZbirneFaktureUpitnaForm
            ' Production summary invoices: ProizvodnoSkladiste is the only value passed.
            FormZBFAK.myVS = VrsteSkladista.ProizvodnoSkladiste
            FormZBFAK.MdiParent = Me
            FormZBFAK.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROFaktNacinPlacanja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROFaktNacinPlacanja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Payment methods per invoice take only the store and open without the hourglass,
            ' unlike most query screens here.
            Dim formPROFAKTNAC As New RMFaktureNacinPlacanjaUpitna
            ' Production store. The three payment-method buttons cover Proizvodno, Maloprodajno
            ' and Veleprodajno on the same form class.
            formPROFAKTNAC.myVS = VrsteSkladista.ProizvodnoSkladiste
            formPROFAKTNAC.MdiParent = Me
            formPROFAKTNAC.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPFaktNacinPlacanja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPFaktNacinPlacanja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The local name carries over from the production handler. It is local to this method,
            ' so it does not link this retail window to the production one.
            Dim formPROFAKTNAC As New RMFaktureNacinPlacanjaUpitna
            formPROFAKTNAC.myVS = VrsteSkladista.MaloprodajnoSkladiste
            formPROFAKTNAC.MdiParent = Me
            formPROFAKTNAC.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnVPFaktNacinPlacanja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPFaktNacinPlacanja.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim formPROFAKTNAC As New RMFaktureNacinPlacanjaUpitna
            ' Wholesale store for payment methods. This window also opens without calling
            ' SetHourGlass.
            formPROFAKTNAC.myVS = VrsteSkladista.VeleprodajnoSkladiste
            formPROFAKTNAC.MdiParent = Me
            formPROFAKTNAC.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub


    '===================================================
    Private Sub btnVPNormativStvarno_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPNormativStvarno.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim VPNORMAT As New RMNormativStvarnoForm
            ' This form takes the store as a plain number rather than a VrsteSkladista value: 1
            ' from the wholesale button, 2 from retail and 3 from production. Keep each button's
            ' number as it is, since the enum members are not used for this form.
            VPNORMAT.myVS = 1
            VPNORMAT.MdiParent = Me
            VPNORMAT.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnMPNormativStvarno_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMPNormativStvarno.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim VPNORMAT As New RMNormativStvarnoForm
            ' 2 for retail. No VrsteSkladista member is used for this form, so each number is kept
            ' matched to its button by hand across the three normative handlers.
            VPNORMAT.myVS = 2
            VPNORMAT.MdiParent = Me
            VPNORMAT.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPRONormativStvarno_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPRONormativStvarno.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim PRONORMAT As New RMNormativStvarnoForm
            ' 3 for production completes the 1, 2, 3 set across the wholesale, retail and
            ' production normative buttons.
            PRONORMAT.myVS = 3
            PRONORMAT.MdiParent = Me
            PRONORMAT.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    '===================================================
    Private Sub btnPROPrizvedeniArtikli_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPROPrizvedeniArtikli.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' RMPrometArtikalaUpitna is opened only from this button in this file. It receives the
            ' production store and a kind number before Show.
            Dim formProizv As New RMPrometArtikalaUpitna
            formProizv.myVS = VrsteSkladista.ProizvodnoSkladiste
            ' myVrsta is 1 for produced items, the only value set from this window.
            formProizv.myVrsta = 1
            formProizv.MdiParent = Me
            formProizv.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Wholesale supplier inputs. This is one of two handlers on RMProdajaNabavkaUpitnaForm, and
    ''' both are fixed to the wholesale store.
    ''' </summary>
    Private Sub btnVPUlaziPoDobavljacima_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPUlaziPoDobavljacima.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormUlazDobavljaci As New RMProdajaNabavkaUpitnaForm
            ' The same query form covers supplier inputs and customer sales. myPosiljalac picks
            ' KarticaDobavljaca here and KarticaKupca for sales per customer, both on the
            ' wholesale store.
            FormUlazDobavljaci.myPosiljalac = KarticePosiljalac.KarticaDobavljaca
            ' Wholesale store for supplier inputs. No retail or production button in this file
            ' opens this form.
            FormUlazDobavljaci.myVS = VrsteSkladista.VeleprodajnoSkladiste
            FormUlazDobavljaci.MdiParent = Me
            FormUlazDobavljaci.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Sales per customer: the same steps as the supplier-input handler above, with myPosiljalac
    ''' switched from KarticaDobavljaca to KarticaKupca.
    ''' </summary>
    Private Sub btnVPProdajaPoKupcima_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVPProdajaPoKupcima.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim FormVPProdajaPoKupcima As New RMProdajaNabavkaUpitnaForm
            ' KarticaKupca selects the customer side. As in the handler above, it is paired with
            ' VeleprodajnoSkladiste.
            FormVPProdajaPoKupcima.myPosiljalac = KarticePosiljalac.KarticaKupca
            FormVPProdajaPoKupcima.myVS = VrsteSkladista.VeleprodajnoSkladiste
            FormVPProdajaPoKupcima.MdiParent = Me
            FormVPProdajaPoKupcima.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

End Class
