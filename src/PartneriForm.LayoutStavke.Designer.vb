Partial Class PartneriForm
    Inherits DevExpress.XtraEditors.XtraForm
#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PartneriForm))
        lblBrojBesplatnihIsporuka.Control = txtBrojBesplatnihIsporuka
        CType(lblBrojBesplatnihIsporuka, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblBrojBesplatnihIsporuka"
        CType(lblBrojBesplatnihIsporuka, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(407, 192)
        CType(lblBrojBesplatnihIsporuka, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblBrojBesplatnihIsporuka"
        CType(lblBrojBesplatnihIsporuka, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblBrojBesplatnihIsporuka, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(362, 24)
        CType(lblBrojBesplatnihIsporuka, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblObjasnjenjeMaxDugVrijediOd.Control = lblObjasnjenjeMaxDugText
        CType(lblObjasnjenjeMaxDugVrijediOd, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblObjasnjenjeMaxDugVrijediOd"
        CType(lblObjasnjenjeMaxDugVrijediOd, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(430, 240)
        CType(lblObjasnjenjeMaxDugVrijediOd, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblObjasnjenjeMaxDugVrijediOd"
        CType(lblObjasnjenjeMaxDugVrijediOd, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(339, 162)
        CType(lblObjasnjenjeMaxDugVrijediOd, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(lblObjasnjenjeMaxDugVrijediOd, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        CType(LayoutKontakti, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlGroup2"
        CType(LayoutKontakti, DevExpress.XtraLayout.LayoutGroup).DefaultLayoutType = DevExpress.XtraLayout.Utils.LayoutType.Horizontal
        CType(LayoutKontakti, DevExpress.XtraLayout.LayoutGroup).Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {lblTelefon, lblFax, lblMobitel, lblEmail, lblWeb, lblWebPartner, lblWebPassword, lblKontakt, lblNapomena, lblDirektor, lblSud, lblRang, lblDatumRodjenja, lblBarKodPartnera, lblPovrsinaObjekta, lblUpozorenje, lblLatitude, lblLongitude})
        CType(LayoutKontakti, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(LayoutKontakti, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutKontakti"
        CType(LayoutKontakti, DevExpress.XtraLayout.LayoutGroup).Size = New System.Drawing.Size(769, 402)
        lblTelefon.Control = txtTelefon
        CType(lblTelefon, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblTelefon"
        CType(lblTelefon, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(lblTelefon, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblTelefon"
        CType(lblTelefon, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblTelefon, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblFax.Control = txtFax
        CType(lblFax, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblFax"
        CType(lblFax, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 0)
        CType(lblFax, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblFax"
        CType(lblFax, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblFax, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblFax, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblMobitel.Control = txtMobitel
        CType(lblMobitel, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblMobitel"
        CType(lblMobitel, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 24)
        CType(lblMobitel, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblMobitel"
        CType(lblMobitel, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblMobitel, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblEmail.Control = txtEmail
        CType(lblEmail, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblEmail"
        CType(lblEmail, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 24)
        CType(lblEmail, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblEmail"
        CType(lblEmail, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblEmail, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblEmail, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblWeb.Control = txtWeb
        CType(lblWeb, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem1"
        CType(lblWeb, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 72)
        CType(lblWeb, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblWeb"
        CType(lblWeb, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblWeb, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblWebPartner.Control = LookUpWebPartner
        CType(lblWebPartner, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblWebPartner"
        CType(lblWebPartner, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 72)
        CType(lblWebPartner, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblWebPartner"
        CType(lblWebPartner, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblWebPartner, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblWebPartner, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblWebPassword.Control = txtWebPassword
        CType(lblWebPassword, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblWebPassword"
        CType(lblWebPassword, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 96)
        CType(lblWebPassword, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblWebPassword"
        CType(lblWebPassword, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblWebPassword, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblKontakt.Control = txtKontakt
        CType(lblKontakt, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblKontakt"
        CType(lblKontakt, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 48)
        CType(lblKontakt, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblKontakt"
        CType(lblKontakt, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblKontakt, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblKontakt, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblNapomena.Control = txtNapomena
        CType(lblNapomena, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem10"
        CType(lblNapomena, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 168)
        CType(lblNapomena, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblNapomena"
        CType(lblNapomena, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 234)
        CType(lblNapomena, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblDirektor.Control = txtDirektor
        CType(lblDirektor, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblDirektor"
        CType(lblDirektor, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 48)
        CType(lblDirektor, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblDirektor"
        CType(lblDirektor, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblDirektor, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblSud.Control = txtSud
        CType(lblSud, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblSud"
        CType(lblSud, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 96)
        CType(lblSud, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblSud"
        CType(lblSud, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblSud, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblSud, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblRang.Control = txtRang
        CType(lblRang, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblRang"
        CType(lblRang, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 120)
        CType(lblRang, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblRang"
        CType(lblRang, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblRang, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblDatumRodjenja.Control = deDatumRodjenja
        CType(lblDatumRodjenja, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblDatumRodjenja"
        CType(lblDatumRodjenja, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 120)
        CType(lblDatumRodjenja, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblDatumRodjenja"
        CType(lblDatumRodjenja, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblDatumRodjenja, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblDatumRodjenja, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblBarKodPartnera.Control = txtBarKodPartnera
        CType(lblBarKodPartnera, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblBarKodPartnera"
        CType(lblBarKodPartnera, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 144)
        CType(lblBarKodPartnera, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblBarKodPartnera"
        CType(lblBarKodPartnera, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblBarKodPartnera, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblPovrsinaObjekta.Control = cePovrsinaObjekta
        CType(lblPovrsinaObjekta, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblPovrsinaObjekta"
        CType(lblPovrsinaObjekta, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 144)
        CType(lblPovrsinaObjekta, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblPovrsinaObjekta"
        CType(lblPovrsinaObjekta, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblPovrsinaObjekta, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblPovrsinaObjekta, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblUpozorenje.Control = txtUpozorenje
        CType(lblUpozorenje, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblUpozorenje"
        CType(lblUpozorenje, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 216)
        CType(lblUpozorenje, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblUpozorenje"
        CType(lblUpozorenje, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblUpozorenje, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 186)
        CType(lblUpozorenje, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblLatitude.Control = ceLatitude
        CType(lblLatitude, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblLatitude"
        CType(lblLatitude, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 168)
        CType(lblLatitude, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblLatitude"
        CType(lblLatitude, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblLatitude, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblLatitude, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblLongitude.Control = ceLongitude
        CType(lblLongitude, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblLongitude"
        CType(lblLongitude, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 192)
        CType(lblLongitude, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblLongitude"
        CType(lblLongitude, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblLongitude, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblLongitude, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        CType(LayoutPlate, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlGroup5"
        CType(LayoutPlate, DevExpress.XtraLayout.LayoutGroup).Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {lblZdravstveniBroj, VlasnikDA, lblGodineStaza, lblkoefLicnogodbitka, lblBeneficiraniStaz, lblBeneficiraniSifra, lblBeneficiraniStepen, lblMjestoIsplate, lblKoeficijent, lblSatiRada, lblTekuciRacun, lblOdjel, lblDodatniKoeficijent, lblKoeficijentMinulog, lblPromjenaGodinaStaza})
        CType(LayoutPlate, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(LayoutPlate, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutPlate"
        CType(LayoutPlate, DevExpress.XtraLayout.LayoutGroup).Size = New System.Drawing.Size(769, 402)
        lblZdravstveniBroj.Control = txtZdravstveniBroj
        CType(lblZdravstveniBroj, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblZdravstveniBroj"
        CType(lblZdravstveniBroj, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(lblZdravstveniBroj, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblZdravstveniBroj"
        CType(lblZdravstveniBroj, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblZdravstveniBroj, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        VlasnikDA.Control = CEVlasnik
        CType(VlasnikDA, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem1"
        CType(VlasnikDA, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 96)
        CType(VlasnikDA, DevExpress.XtraLayout.BaseLayoutItem).Name = "VlasnikDA"
        CType(VlasnikDA, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        CType(VlasnikDA, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(769, 24)
        CType(VlasnikDA, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(VlasnikDA, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        lblGodineStaza.Control = ceGodineStaza
        CType(lblGodineStaza, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblGodineStaza"
        CType(lblGodineStaza, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 72)
        CType(lblGodineStaza, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblGodineStaza"
        CType(lblGodineStaza, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblGodineStaza, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblkoefLicnogodbitka.Control = ceKoeficijentLicnogOdbitka
        CType(lblkoefLicnogodbitka, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem11"
        CType(lblkoefLicnogodbitka, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 48)
        CType(lblkoefLicnogodbitka, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblkoefLicnogodbitka"
        CType(lblkoefLicnogodbitka, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblkoefLicnogodbitka, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblBeneficiraniStaz.Control = ceBeneficiraniStaz
        CType(lblBeneficiraniStaz, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem1"
        CType(lblBeneficiraniStaz, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 144)
        CType(lblBeneficiraniStaz, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblBeneficiraniStaz"
        CType(lblBeneficiraniStaz, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(6, 2, 2, 2)
        CType(lblBeneficiraniStaz, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 258)
        CType(lblBeneficiraniStaz, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(lblBeneficiraniStaz, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        lblBeneficiraniSifra.Control = txtBeneficiraniSifra
        CType(lblBeneficiraniSifra, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblBeneficiraniSifra"
        CType(lblBeneficiraniSifra, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 120)
        CType(lblBeneficiraniSifra, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblBeneficiraniSifra"
        CType(lblBeneficiraniSifra, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblBeneficiraniSifra, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblBeneficiraniStepen.Control = ceBeneficiraniStepen
        CType(lblBeneficiraniStepen, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblBeneficiraniStepen"
        CType(lblBeneficiraniStepen, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 120)
        CType(lblBeneficiraniStepen, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblBeneficiraniStepen"
        CType(lblBeneficiraniStepen, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblBeneficiraniStepen, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblBeneficiraniStepen, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblMjestoIsplate.Control = txtMjestoIsplate
        CType(lblMjestoIsplate, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblMjestoIsplate"
        CType(lblMjestoIsplate, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 144)
        CType(lblMjestoIsplate, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblMjestoIsplate"
        CType(lblMjestoIsplate, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblMjestoIsplate, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        CType(lblMjestoIsplate, DevExpress.XtraLayout.BaseLayoutItem).Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        lblKoeficijent.Control = ceKoeficijent
        CType(lblKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblKoeficijent"
        CType(lblKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 24)
        CType(lblKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblKoeficijent"
        CType(lblKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblSatiRada.Control = ceSatiRada
        CType(lblSatiRada, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblSatiRada"
        CType(lblSatiRada, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 192)
        CType(lblSatiRada, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblSatiRada"
        CType(lblSatiRada, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 210)
        CType(lblSatiRada, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblTekuciRacun.Control = txtTekuciRacun
        CType(lblTekuciRacun, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblTekuciRacun"
        CType(lblTekuciRacun, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 168)
        CType(lblTekuciRacun, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblTekuciRacun"
        CType(lblTekuciRacun, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(354, 24)
        CType(lblTekuciRacun, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        CType(lblTekuciRacun, DevExpress.XtraLayout.BaseLayoutItem).Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        lblOdjel.Control = txtOdjel
        CType(lblOdjel, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblOdjel"
        CType(lblOdjel, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 0)
        CType(lblOdjel, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblOdjel"
        CType(lblOdjel, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblOdjel, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblOdjel, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblDodatniKoeficijent.Control = ceDodatniKoeficijent
        CType(lblDodatniKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblDodatniKoeficijent"
        CType(lblDodatniKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 24)
        CType(lblDodatniKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblDodatniKoeficijent"
        CType(lblDodatniKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblDodatniKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblDodatniKoeficijent, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblKoeficijentMinulog.Control = ceKoeficijentMinulog
        CType(lblKoeficijentMinulog, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblKoeficijentMinulog"
        CType(lblKoeficijentMinulog, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 48)
        CType(lblKoeficijentMinulog, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblKoeficijentMinulog"
        CType(lblKoeficijentMinulog, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblKoeficijentMinulog, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblKoeficijentMinulog, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblPromjenaGodinaStaza.Control = dePromjenaGodinaStaza
        CType(lblPromjenaGodinaStaza, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblPromjenaGodinaStaza"
        CType(lblPromjenaGodinaStaza, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(354, 72)
        CType(lblPromjenaGodinaStaza, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblPromjenaGodinaStaza"
        CType(lblPromjenaGodinaStaza, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblPromjenaGodinaStaza, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(415, 24)
        CType(lblPromjenaGodinaStaza, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)

        CType(LayoutEvidencija, DevExpress.XtraLayout.LayoutGroup).DefaultLayoutType = DevExpress.XtraLayout.Utils.LayoutType.Horizontal
        CType(LayoutEvidencija, DevExpress.XtraLayout.LayoutGroup).Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {lblStrucnaSprema, lblZanimanje, lblRadnoMjesto, lblSpol, lblDatumDolaska, lblDatumOdlaska, lblMjestoRodjenja, lblBrojDjece, lblBracnoStanje, lblDozvolaBoravka, lblBrojDatumUgovora, lblBrojDatumUgovoraP, lblRadVrsta, lblProbniVrijeme, lblRadInostranstvo, lblNaznaka1, lblNaznaka2, lblRadnoVrijeme, lblMirovanjeStaza, lblRanijiStaz, lblPIORanijiStaz, lblRazlogPrestanka, lblDrugiPodaci})
        CType(LayoutEvidencija, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(LayoutEvidencija, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutEvidencija"
        CType(LayoutEvidencija, DevExpress.XtraLayout.LayoutGroup).Size = New System.Drawing.Size(769, 402)
        lblStrucnaSprema.Control = MRUStrucnaSprema
        CType(lblStrucnaSprema, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblStrucnaSprema"
        CType(lblStrucnaSprema, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 0)
        CType(lblStrucnaSprema, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblStrucnaSprema"
        CType(lblStrucnaSprema, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblStrucnaSprema, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(414, 24)
        CType(lblStrucnaSprema, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblZanimanje.Control = MRUZanimanje
        CType(lblZanimanje, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblZanimanje"
        CType(lblZanimanje, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 24)
        CType(lblZanimanje, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblZanimanje"
        CType(lblZanimanje, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(355, 24)
        CType(lblZanimanje, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblRadnoMjesto.Control = txtRadnoMjesto
        CType(lblRadnoMjesto, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblRadnoMjesto"
        CType(lblRadnoMjesto, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(lblRadnoMjesto, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblRadnoMjesto"
        CType(lblRadnoMjesto, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(355, 24)
        CType(lblRadnoMjesto, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblSpol.Control = MRUSpol
        CType(lblSpol, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblSpol"
        CType(lblSpol, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 24)
        CType(lblSpol, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblSpol"
        CType(lblSpol, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblSpol, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(414, 24)
        CType(lblSpol, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblDatumDolaska.Control = deDatumDolaska
        CType(lblDatumDolaska, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblDatumDolaska"
        CType(lblDatumDolaska, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 48)
        CType(lblDatumDolaska, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblDatumDolaska"
        CType(lblDatumDolaska, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(355, 24)
        CType(lblDatumDolaska, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblDatumOdlaska.Control = deDatumOdlaska
        CType(lblDatumOdlaska, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblDatumOdlaska"
        CType(lblDatumOdlaska, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 48)
        CType(lblDatumOdlaska, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblDatumOdlaska"
        CType(lblDatumOdlaska, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblDatumOdlaska, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(414, 24)
        CType(lblDatumOdlaska, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblMjestoRodjenja.Control = txtMjestoRodjenja
        CType(lblMjestoRodjenja, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 96)
        CType(lblMjestoRodjenja, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblMjestoRodjenja"
        CType(lblMjestoRodjenja, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(769, 24)
        CType(lblMjestoRodjenja, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblBrojDjece.Control = txtBrojDjece
        CType(lblBrojDjece, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblBrojDjece"
        CType(lblBrojDjece, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 72)
        CType(lblBrojDjece, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblBrojDjece"
        CType(lblBrojDjece, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(355, 24)
        CType(lblBrojDjece, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblBracnoStanje.Control = MRUBracnoStanje
        CType(lblBracnoStanje, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblBracnoStanje"
        CType(lblBracnoStanje, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 72)
        CType(lblBracnoStanje, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblBracnoStanje"
        CType(lblBracnoStanje, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblBracnoStanje, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(414, 24)
        CType(lblBracnoStanje, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblDozvolaBoravka.Control = txtDozvolaBoravka
        CType(lblDozvolaBoravka, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblDozvolaBoravka"
        CType(lblDozvolaBoravka, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 120)
        CType(lblDozvolaBoravka, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblDozvolaBoravka"
        CType(lblDozvolaBoravka, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(769, 24)
        CType(lblDozvolaBoravka, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblBrojDatumUgovora.Control = txtBrojDatumUgovora
        CType(lblBrojDatumUgovora, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 144)
        CType(lblBrojDatumUgovora, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblBrojDatumUgovora"
        CType(lblBrojDatumUgovora, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(769, 24)
        CType(lblBrojDatumUgovora, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblBrojDatumUgovoraP.Control = txtBrojDatumUgovoraP
        CType(lblBrojDatumUgovoraP, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 192)
        CType(lblBrojDatumUgovoraP, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblBrojDatumUgovoraP"
        CType(lblBrojDatumUgovoraP, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(769, 24)
        CType(lblBrojDatumUgovoraP, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblRadVrsta.Control = txtRadVrsta
        CType(lblRadVrsta, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 168)
        CType(lblRadVrsta, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblRadVrsta"
        CType(lblRadVrsta, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(355, 24)
        CType(lblRadVrsta, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblProbniVrijeme.Control = txtProbniVrijeme
        CType(lblProbniVrijeme, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 168)
        CType(lblProbniVrijeme, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblProbniVrijeme"
        CType(lblProbniVrijeme, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblProbniVrijeme, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(414, 24)
        CType(lblProbniVrijeme, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblRadInostranstvo.Control = txtRadInostranstvo
        CType(lblRadInostranstvo, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 216)
        CType(lblRadInostranstvo, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblRadInostranstvo"
        CType(lblRadInostranstvo, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(769, 24)
        CType(lblRadInostranstvo, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblNaznaka1.Control = txtNaznaka1
        CType(lblNaznaka1, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 240)
        CType(lblNaznaka1, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblNaznaka1"
        CType(lblNaznaka1, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(355, 24)
        CType(lblNaznaka1, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblNaznaka2.Control = txtNaznaka2
        CType(lblNaznaka2, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 240)
        CType(lblNaznaka2, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblNaznaka2"
        CType(lblNaznaka2, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblNaznaka2, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(414, 24)
        CType(lblNaznaka2, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblRadnoVrijeme.Control = txtRadnoVrijeme
        CType(lblRadnoVrijeme, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 264)
        CType(lblRadnoVrijeme, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblRadnoVrijeme"
        CType(lblRadnoVrijeme, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(355, 24)
        CType(lblRadnoVrijeme, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblMirovanjeStaza.Control = txtMirovanjeStaza
        CType(lblMirovanjeStaza, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 264)
        CType(lblMirovanjeStaza, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblMirovanjeStaza"
        CType(lblMirovanjeStaza, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblMirovanjeStaza, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(414, 24)
        CType(lblMirovanjeStaza, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblRanijiStaz.Control = txtRanijiStaz
        CType(lblRanijiStaz, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 288)
        CType(lblRanijiStaz, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblRanijiStaz"
        CType(lblRanijiStaz, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(355, 24)
        CType(lblRanijiStaz, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblPIORanijiStaz.Control = txtPIORanijiStaz
        CType(lblPIORanijiStaz, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 288)
        CType(lblPIORanijiStaz, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblPIORanijiStaz"
        CType(lblPIORanijiStaz, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblPIORanijiStaz, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(414, 24)
        CType(lblPIORanijiStaz, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblRazlogPrestanka.Control = txtRazlogPrestanka
        CType(lblRazlogPrestanka, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 312)
        CType(lblRazlogPrestanka, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblRazlogPrestanka"
        CType(lblRazlogPrestanka, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(769, 24)
        CType(lblRazlogPrestanka, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblDrugiPodaci.Control = txtDrugiPodaci
        CType(lblDrugiPodaci, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 336)
        CType(lblDrugiPodaci, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblDrugiPodaci"
        CType(lblDrugiPodaci, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(769, 66)
        CType(lblDrugiPodaci, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        CType(LayoutDokumentacija, DevExpress.XtraLayout.LayoutGroup).Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LCParDocs})
        CType(LayoutDokumentacija, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(LayoutDokumentacija, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutDokumentacija"
        CType(LayoutDokumentacija, DevExpress.XtraLayout.LayoutGroup).Size = New System.Drawing.Size(769, 402)
        LCParDocs.Control = GCDocs
        CType(LCParDocs, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(LCParDocs, DevExpress.XtraLayout.BaseLayoutItem).Name = "LCParDocs"
        CType(LCParDocs, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(769, 402)
        CType(LCParDocs, DevExpress.XtraLayout.BaseLayoutItem).Text = "dokumenti"
        CType(LCParDocs, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(LCParDocs, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        CType(SimpleSeparator1, DevExpress.XtraLayout.EmptySpaceItem).AllowHotTrack = False
        CType(SimpleSeparator1, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "SimpleSeparator1"
        CType(SimpleSeparator1, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 122)
        CType(SimpleSeparator1, DevExpress.XtraLayout.BaseLayoutItem).Name = "SimpleSeparator1"
        CType(SimpleSeparator1, DevExpress.XtraLayout.EmptySpaceItem).Size = New System.Drawing.Size(793, 1)
        lblZIP.Control = txtZIP
        CType(lblZIP, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblZIP"
        CType(lblZIP, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 74)
        CType(lblZIP, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblZIP"
        CType(lblZIP, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblZIP, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(438, 24)
        CType(lblZIP, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        PartneriZaposleni.Control = ceZaposleni
        CType(PartneriZaposleni, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem5"
        CType(PartneriZaposleni, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(403, 98)
        CType(PartneriZaposleni, DevExpress.XtraLayout.BaseLayoutItem).Name = "PartneriZaposleni"
        CType(PartneriZaposleni, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(125, 24)
        CType(PartneriZaposleni, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(PartneriZaposleni, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        CType(EmptySpaceItem2, DevExpress.XtraLayout.EmptySpaceItem).AllowHotTrack = False
        CType(EmptySpaceItem2, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "EmptySpaceItem2"
        CType(EmptySpaceItem2, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(528, 98)
        CType(EmptySpaceItem2, DevExpress.XtraLayout.BaseLayoutItem).Name = "EmptySpaceItem2"
        CType(EmptySpaceItem2, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(265, 24)
        CType(EmptySpaceItem2, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        PartneriFizickaLica.Control = ceFizicko
        CType(PartneriFizickaLica, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem4"
        CType(PartneriFizickaLica, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(201, 98)
        CType(PartneriFizickaLica, DevExpress.XtraLayout.BaseLayoutItem).Name = "PartneriFizickaLica"
        CType(PartneriFizickaLica, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(202, 24)
        CType(PartneriFizickaLica, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(PartneriFizickaLica, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        PartneriPravnaLica.Control = cePravno
        CType(PartneriPravnaLica, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem3"
        CType(PartneriPravnaLica, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 98)
        CType(PartneriPravnaLica, DevExpress.XtraLayout.BaseLayoutItem).Name = "PartneriPravnaLica"
        CType(PartneriPravnaLica, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(201, 24)
        CType(PartneriPravnaLica, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(PartneriPravnaLica, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        lblGrad.Control = LookUpGrad
        CType(lblGrad, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblGrad"
        CType(lblGrad, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 74)
        CType(lblGrad, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblGrad"
        CType(lblGrad, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(355, 24)
        CType(lblGrad, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        lblAdresa.Control = txtAdresa
        CType(lblAdresa, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblAdresa"
        CType(lblAdresa, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 50)
        CType(lblAdresa, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblAdresa"
        CType(lblAdresa, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblAdresa, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(438, 24)
        CType(lblAdresa, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(120, 13)
        cmdPromjenaSifre.Control = btnPromjenaSifre
        CType(cmdPromjenaSifre, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem2"
        CType(cmdPromjenaSifre, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(355, 0)
        CType(cmdPromjenaSifre, DevExpress.XtraLayout.BaseLayoutItem).Name = "cmdPromjenaSifre"
        CType(cmdPromjenaSifre, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(47, 26)
        CType(cmdPromjenaSifre, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(cmdPromjenaSifre, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        CType(EmptySpaceItem1, DevExpress.XtraLayout.EmptySpaceItem).AllowHotTrack = False
        CType(EmptySpaceItem1, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "EmptySpaceItem1"
        CType(EmptySpaceItem1, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(402, 0)
        CType(EmptySpaceItem1, DevExpress.XtraLayout.BaseLayoutItem).Name = "EmptySpaceItem1"
        CType(EmptySpaceItem1, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(113, 26)
        CType(EmptySpaceItem1, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        Aktivno.Control = ceAktivno
        CType(Aktivno, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "LayoutControlItem10"
        CType(Aktivno, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(515, 0)
        CType(Aktivno, DevExpress.XtraLayout.BaseLayoutItem).Name = "Aktivno"
        CType(Aktivno, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(278, 26)
        CType(Aktivno, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Aktivno, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False

        lblKoeficijentMinulogA.Control = ceKoeficijentMinulog
        CType(lblKoeficijentMinulogA, DevExpress.XtraLayout.BaseLayoutItem).CustomizationFormText = "lblKoeficijentMinulog"
        CType(lblKoeficijentMinulogA, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(278, 144)
        CType(lblKoeficijentMinulogA, DevExpress.XtraLayout.BaseLayoutItem).Name = "lblKoeficijentMinulog"
        CType(lblKoeficijentMinulogA, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        CType(lblKoeficijentMinulogA, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(326, 24)
        CType(lblKoeficijentMinulogA, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(115, 13)

        OpenFD.DefaultExt = "sif"
        OpenFD.FileName = "Partneri.sif"
        OpenFD.Filter = "SIF Files (*.sif)|*.sif"
        SaveFD.DefaultExt = "sif"
        SaveFD.FileName = "Partneri.sif"
        SaveFD.Filter = "SIF Files (*.sif)|*.sif"

        lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblCount.Location = New System.Drawing.Point(899, 127)
        lblCount.Name = "lblCount"
        lblCount.Size = New System.Drawing.Size(39, 13)
        lblCount.TabIndex = 9
        lblCount.Text = "0"
        lblCount.TextAlign = System.Drawing.ContentAlignment.TopRight
        AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        CancelButton = btnIzlaz
        ClientSize = New System.Drawing.Size(949, 693)
        Controls.Add(lblCount)
        Controls.Add(pnl)
        Controls.Add(PictureEdit1)
        Controls.Add(lblTip)
        Controls.Add(cboOpcije)
        Controls.Add(btnIzlaz)
        Controls.Add(btnPrintaj)
        Controls.Add(btnBrisi)
        Controls.Add(btnIzmjeni)
        Controls.Add(btnNovi)
        Controls.Add(GCC)
        HelpButton = True
        IconOptions.Icon = CType(resources.GetObject("PartneriForm.IconOptions.Icon"), System.Drawing.Icon)
        KeyPreview = True
        MaximizeBox = False
        MinimizeBox = False
        MinimumSize = New System.Drawing.Size(860, 580)
        Name = "PartneriForm"
        ShowInTaskbar = False
        StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Text = "re"
        CType(CardView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(pnl, System.ComponentModel.ISupportInitialize).EndInit()
        pnl.ResumeLayout(False)
        CType(LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        LayoutControl1.ResumeLayout(False)
        CType(ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ceZaposleni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtZIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtAdresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cePravno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ceFizicko.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtJIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ceLongitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ceLatitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cePovrsinaObjekta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtBarKodPartnera.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtRang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtUpozorenje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtWebPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LookUpWebPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtSud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtKontakt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtDirektor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtWeb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtMobitel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtTelefon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(deDatumRodjenja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(deDatumRodjenja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
#End Region
End Class
