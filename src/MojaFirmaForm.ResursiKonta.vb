' Fills in the captions of the company settings form and binds its lookup editors to data tables.
' Resursi sets the text of labels, groups, radio items and layout tabs while layout updates are
' held back, and it locks the deadline-tracking combo when a licence check passes. Each Populate
' routine gets a DataTable from classKonta or classDrzaveKantoniOpcine and binds it with a value
' column and a display column. The display column depends on whether gLanguage is "English". Every
' routine appends lookup columns instead of replacing them, so each one should run once per form
' instance.
Imports LineWin.modPomocneFunkcije

Partial Public Class MojaFirmaForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Sets every caption on the form. The label changes sit between BeginInit/SuspendLayout and
    ''' EndInit/ResumeLayout, so the layout control does not rearrange itself after each single
    ''' change.
    ''' </summary>
    Private Sub Resursi()
        ' The window title is made of the LR(52) text and the current company name from GetFirma,
        ' joined by " - ".
        Me.Text = LR(52) & " - " & GetFirma.FirmaIme
        lblTIP.Text = myTip

        btnSnimi.Text = LR(162, 0)
        btnIzlaz.Text = LR(56, 1)
        btnGodine.Text = LR(3213, 0)

        ' BeginInit and SuspendLayout must stay paired with EndInit and ResumeLayout at the end of
        ' this method. Moving either pair, or returning early between them, would leave the layout
        ' control suspended.
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()

        lblNazivFirme.Text = LR(330)
        lblAdresa.Text = LR(272)
        lblGrad.Text = LR(252)
        lblDrzava.Text = LR(218)
        lblZip.Text = LR(273)
        lblTelefon.Text = LR(274)
        lblFax.Text = LR(275)
        lblWWW.Text = LR(278)
        lblEmail.Text = LR(277)
        lblDomVal.Text = LR(630)
        lblJIB.Text = LR(1781)
        lblPDV.Text = LR(1970) & " " & LR(369)
        lblStatistika.Text = LR(1783)
        lblSUD.Text = LR(1506)
        lblDirektor.Text = LR(288)
        ' These two captions are fixed literals and do not come from LR, so they show the same
        ' text whatever the language.
        lblLyoness.Text = "Lyoness ID"
        lblPracenjeRokova.Text = "Praćenje rokova"
        lblLyonessToken.Text = LR(3255)
        lblLyonessSecret.Text = LR(3256)

        GrupaObracunPlata.Text = LR(25)

        GrupaObracunPlata.Text = LR(827)


        GrupaFakturaTekst.Text = LR(1531)
        GrupaPredracunTekst.Text = LR(918)
        GrupaZaokruzivanje.Text = LR(3261)

        ' Radio group items are reached by position, so these indexes depend on the order of the
        ' items defined in the designer. A group with fewer than two items would throw here.
        rgObracunPlate.Properties.Items(0).Description = LR(2422)
        rgObracunPlate.Properties.Items(1).Description = LR(2423)

        rgFakturaTekst.Properties.Items(0).Description = LR(1203)
        rgFakturaTekst.Properties.Items(1).Description = LR(1522)

        rgPredracunTekst.Properties.Items(0).Description = LR(1524)
        rgPredracunTekst.Properties.Items(1).Description = LR(1523)

        lblBrojRadnihSati.Text = LR(1613)

        lblNC.Text = LR(1081)
        lblCijena.Text = LR(1995)
        lblKolicina.Text = LR(929)
        lblFakturaFormula.Text = LR(926)


        ceNaloziSePrintaju.Text = LR(1653)
        ceDatumNaDokumentima.Text = LR(1865)
        ceZatvaranjeHronoloski.Text = LR(2348)

        ceUSistemuPDV.Text = LR(2010)
        lblImgExtenzije.Text = LR(2018)
        lblVrstaFirme.Text = LR(973)
        ' The " (Klik za snimi)" hint is a fixed literal added after the LR text, so it stays
        ' untranslated.
        imgHeader.Text = LR(2398) & " (Klik za snimi)"
        imgFooter.Text = LR(2419) & " (Klik za snimi)"
        PictureFooter.Properties.NullText = LR(2073)
        PictureHeader.Properties.NullText = LR(2073)
        lblVisinaHeader.Text = LR(1538)
        lblVisinaFooter.Text = LR(2016)

        ' The six partner-account labels share the LR(145) prefix and differ only in their second
        ' part.
        lblKupacPravnoBH.Text = LR(145) & " " & LR(2262)
        lblKupacPravnoStr.Text = LR(145) & " " & LR(2263)
        lblKupacFizickoBH.Text = LR(145) & " " & LR(2266)
        lblKupacFizickoStr.Text = LR(145) & " " & LR(2267)
        lblDobPravnoBH.Text = LR(145) & " " & LR(2264)
        lblDobPravnoStr.Text = LR(145) & " " & LR(2265)
        lblIzlazniPDV.Text = LR(1970)
        lblGenerickiPartnerMaloprodaje.Text = LR(2155)
        ' The generic-partner display label starts blank. Only its caption label next to it gets
        ' text.
        lbnGenerickiPartner.Text = ""

        lblInicDPO.Text = LR(1540)
        ' The second part is lowercased so it reads as a continuation of the first part of the
        ' caption.
        lblInicDPOPred.Text = LR(2899) & " " & LR(76).ToLower
        lblBanka.Text = LR(285)
        lblRacun.Text = LR(223)
        lblEMIKonta.Text = LR(335)
        lblKontoKupacPrelazni.Text = LR(1637) & " " & LR(495).ToLower
        lblKontoDobavPrelazni.Text = LR(1637) & " " & LR(497).ToLower

        lblUslugaprostor.Text = LR(347) & " " & LR(2243)
        lblUslugaIR.Text = LR(347) & " " & LR(2859)
        lblUslugaRezijskiTroskovi.Text = LR(347) & " " & LR(1284)

        lblUslugaStruja.Text = LR(347) & " " & LR(549)
        lblUslugaVoda.Text = LR(347) & " " & LR(548)
        lblUslugaPlin.Text = LR(347) & " " & LR(550)
        lblUslugaToplaVoda.Text = LR(347) & " " & LR(551)
        lblUslugaGrijanje.Text = LR(347) & " " & LR(1245)
        lblUslugaHladjenje.Text = LR(347) & " " & LR(1246)
        lblUslugaLozUlje.Text = LR(347) & " " & LR(1247)
        ' All six VC labels get the same LR(1322) text.
        lblStrujaVC.Text = LR(1322)
        lblVodaVC.Text = LR(1322)
        lblPlinVC.Text = LR(1322)
        lblToplaVodaVC.Text = LR(1322)
        lblGrijanjeVC.Text = LR(1322)
        lblHladjenjeVC.Text = LR(1322)

        LayoutOsnovni.Text = LR(281)
        LayoutParametri.Text = LR(974)
        LayoutSlike.Text = LR(283)
        LayoutFinansije.Text = LR(408)
        LayoutNekretnine.Text = LR(121)
        LayoutBuild.Text = LR(1283)

        ' With the licence flag set, the combo is forced to its second item and disabled, so the
        ' user cannot change it. Without the flag, its selection and enabled state are left as
        ' they are.
        If modPomocneFunkcije.ImaLicencuCyteRen = True Then
            cboPracenjeRokova.SelectedIndex = 1
            cboPracenjeRokova.Enabled = False
        End If
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        ' ResumeLayout(False) resumes layout without forcing an immediate pass, so the pending
        ' changes are applied on the control's next layout.
        Me.LayoutControl1.ResumeLayout(False)
    End Sub


    ''' <summary>
    ''' Binds the city lookup. Its value is the GRAD_ID column and its text is G_GRADIME, shown in
    ''' one column 100 pixels wide with the header "Grad".
    ''' </summary>
    Private Sub PopulateLookUpGrad()
        Dim dt As New DataTable("Gradovi")
        dt = classDrzaveKantoniOpcine.PopulateLookupGradEx()
        LookUpGrad.Properties.DataSource = dt
        LookUpGrad.Properties.ValueMember = "GRAD_ID"
        LookUpGrad.Properties.DisplayMember = "G_GRADIME"
        Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("G_GRADIME", "Grad", 100)
        LookUpGrad.Properties.Columns.Add(ImeCol)
    End Sub

    ''' <summary>
    ''' All four customer-account lookups bind to one DataTable instance, fetched once with the
    ''' "152" argument. Any change to that table appears in all four editors.
    ''' </summary>
    Private Sub PopulateKontaKupaca()

        Dim dt As New DataTable("Kupci")
        dt = classKonta.PopulateLookupKonta("152")

        'Kupac Fizicko
        LookUpKupacFizickoBH.Properties.DataSource = dt
        ' The editor's value comes from the VM column, so whatever reads or sets these lookups
        ' works with VM values, not with the displayed text.
        LookUpKupacFizickoBH.Properties.ValueMember = "VM"

        ' Only the exact string "English" picks DM2 with the header "Account". Any other gLanguage
        ' value falls to DM with the header "Konto". Display member and column stay in step, so
        ' the visible column matches the text shown in the edit box.
        If gLanguage = "English" Then
            LookUpKupacFizickoBH.Properties.DisplayMember = "DM2"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM2", "Account", 200)
            LookUpKupacFizickoBH.Properties.Columns.Add(ImeCol)
        Else
            LookUpKupacFizickoBH.Properties.DisplayMember = "DM"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "Konto", 200)
            LookUpKupacFizickoBH.Properties.Columns.Add(ImeCol)
        End If

        LookUpKupacFizickoStr.Properties.DataSource = dt
        LookUpKupacFizickoStr.Properties.ValueMember = "VM"
        If gLanguage = "English" Then
            LookUpKupacFizickoStr.Properties.DisplayMember = "DM2"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM2", "Account", 200)
            LookUpKupacFizickoStr.Properties.Columns.Add(ImeCol)
        Else
            LookUpKupacFizickoStr.Properties.DisplayMember = "DM"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "Konto", 200)
            LookUpKupacFizickoStr.Properties.Columns.Add(ImeCol)
        End If

        LookUpKupacPravnoBH.Properties.DataSource = dt
        LookUpKupacPravnoBH.Properties.ValueMember = "VM"
        If gLanguage = "English" Then
            LookUpKupacPravnoBH.Properties.DisplayMember = "DM2"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM2", "Account", 200)
            LookUpKupacPravnoBH.Properties.Columns.Add(ImeCol)
        Else
            LookUpKupacPravnoBH.Properties.DisplayMember = "DM"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "Konto", 200)
            LookUpKupacPravnoBH.Properties.Columns.Add(ImeCol)
        End If

        LookUpKupacPravnoStr.Properties.DataSource = dt
        LookUpKupacPravnoStr.Properties.ValueMember = "VM"
        If gLanguage = "English" Then
            LookUpKupacPravnoStr.Properties.DisplayMember = "DM2"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM2", "Account", 200)
            LookUpKupacPravnoStr.Properties.Columns.Add(ImeCol)
        Else
            LookUpKupacPravnoStr.Properties.DisplayMember = "DM"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "Konto", 200)
            LookUpKupacPravnoStr.Properties.Columns.Add(ImeCol)
        End If

    End Sub

    ''' <summary>
    ''' Unlike the other account lookups, this one passes an empty string to PopulateLookupKonta
    ''' instead of an account prefix.
    ''' </summary>
    Private Sub PopulateKontaPDVa()
        Dim dt As New DataTable("Dobavljaci")
        dt = classKonta.PopulateLookupKonta("")

        LookUpIzlazniPDV.Properties.DataSource = dt
        LookUpIzlazniPDV.Properties.ValueMember = "VM"
        If gLanguage = "English" Then
            LookUpIzlazniPDV.Properties.DisplayMember = "DM2"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM2", "Account", 200)
            LookUpIzlazniPDV.Properties.Columns.Add(ImeCol)
        Else
            LookUpIzlazniPDV.Properties.DisplayMember = "DM"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "Konto", 200)
            LookUpIzlazniPDV.Properties.Columns.Add(ImeCol)
        End If

    End Sub
    ''' <summary>
    ''' Both supplier lookups share one table fetched with "153", and both use the same VM/DM/DM2
    ''' binding as the customer lookups.
    ''' </summary>
    Private Sub PopulateKontaDobavljaca()
        Dim dt As New DataTable("Dobavljaci")
        dt = classKonta.PopulateLookupKonta("153")

        LookUpDobBH.Properties.DataSource = dt
        LookUpDobBH.Properties.ValueMember = "VM"
        If gLanguage = "English" Then
            LookUpDobBH.Properties.DisplayMember = "DM2"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM2", "Account", 200)
            LookUpDobBH.Properties.Columns.Add(ImeCol)
        Else
            LookUpDobBH.Properties.DisplayMember = "DM"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "Konto", 200)
            LookUpDobBH.Properties.Columns.Add(ImeCol)
        End If

        LookUpDobStr.Properties.DataSource = dt
        LookUpDobStr.Properties.ValueMember = "VM"
        If gLanguage = "English" Then
            LookUpDobStr.Properties.DisplayMember = "DM2"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM2", "Account", 200)
            LookUpDobStr.Properties.Columns.Add(ImeCol)
        Else
            LookUpDobStr.Properties.DisplayMember = "DM"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "Konto", 200)
            LookUpDobStr.Properties.Columns.Add(ImeCol)
        End If
    End Sub

    ''' <summary>
    ''' Loads its own table with "154", separate from the supplier transit lookup below. The two
    ''' editors therefore hold separate copies of the same query result.
    ''' </summary>
    Private Sub PopulateKontoPrelazniKupca()
        Dim dt As New DataTable("Ostali")

        dt = classKonta.PopulateLookupKonta("154")

        LookUpKupacPrelazni.Properties.DataSource = dt
        LookUpKupacPrelazni.Properties.ValueMember = "VM"
        If gLanguage = "English" Then
            LookUpKupacPrelazni.Properties.DisplayMember = "DM2"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM2", "Account", 200)
            LookUpKupacPrelazni.Properties.Columns.Add(ImeCol)
        Else
            LookUpKupacPrelazni.Properties.DisplayMember = "DM"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "Konto", 200)
            LookUpKupacPrelazni.Properties.Columns.Add(ImeCol)
        End If
    End Sub

    ''' <summary>
    ''' Repeats the "154" query for the supplier transit lookup. Changes to one transit table do not
    ''' appear in the other editor.
    ''' </summary>
    Private Sub PopulateKontoPrelazniDobavljac()
        Dim dt As New DataTable("OstaliDob")

        dt = classKonta.PopulateLookupKonta("154")

        LookUpDobavPrelazni.Properties.DataSource = dt
        LookUpDobavPrelazni.Properties.ValueMember = "VM"
        If gLanguage = "English" Then
            LookUpDobavPrelazni.Properties.DisplayMember = "DM2"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM2", "Account", 200)
            LookUpDobavPrelazni.Properties.Columns.Add(ImeCol)
        Else
            LookUpDobavPrelazni.Properties.DisplayMember = "DM"
            Dim ImeCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "Konto", 200)
            LookUpDobavPrelazni.Properties.Columns.Add(ImeCol)
        End If
    End Sub

End Class
