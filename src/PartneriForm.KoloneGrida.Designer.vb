Imports LineWin
Partial Class PartneriForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PartneriForm))
        Me.colP_BANKA2NAZIV.Name = "colP_BANKA2NAZIV"
        Me.colP_BANKA2NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_DRUGVAL.FieldName = "P_DRUGVAL"
        Me.colP_DRUGVAL.Name = "colP_DRUGVAL"
        Me.colP_DRUGVAL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_DIREKTOR.FieldName = "P_DIREKTOR"
        Me.colP_DIREKTOR.Name = "colP_DIREKTOR"
        Me.colP_DIREKTOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_KONTAKTOSOBA
        '
        Me.colP_KONTAKTOSOBA.FieldName = "P_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.Name = "colP_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_NAPOMENA
        '
        Me.colP_NAPOMENA.Caption = "napooo"
        Me.colP_NAPOMENA.FieldName = "P_NAPOMENA"
        Me.colP_NAPOMENA.Name = "colP_NAPOMENA"
        Me.colP_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_NAPOMENA.Visible = True
        Me.colP_NAPOMENA.VisibleIndex = 7
        Me.colP_NAPOMENA.Width = 107
        '
        'colP_ZANIMANJE
        '
        Me.colP_ZANIMANJE.FieldName = "P_ZANIMANJE"
        Me.colP_ZANIMANJE.Name = "colP_ZANIMANJE"
        Me.colP_ZANIMANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_STRUCNASPREMA
        '
        Me.colP_STRUCNASPREMA.FieldName = "P_STRUCNASPREMA"
        Me.colP_STRUCNASPREMA.Name = "colP_STRUCNASPREMA"
        Me.colP_STRUCNASPREMA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_STRUCNASPREMA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colP_RADNOMJESTO
        '
        Me.colP_RADNOMJESTO.FieldName = "P_RADNOMJESTO"
        Me.colP_RADNOMJESTO.Name = "colP_RADNOMJESTO"
        Me.colP_RADNOMJESTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_RADNOMJESTO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colP_ODJEL
        '
        Me.colP_ODJEL.FieldName = "P_ODJEL"
        Me.colP_ODJEL.Name = "colP_ODJEL"
        Me.colP_ODJEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_DATROD
        '
        Me.colP_DATROD.AppearanceCell.Options.UseTextOptions = True
        Me.colP_DATROD.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_DATROD.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_DATROD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_DATROD.FieldName = "P_DATROD"
        Me.colP_DATROD.Name = "colP_DATROD"
        Me.colP_DATROD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_DATROD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'colP_ZDRBROJ
        '
        Me.colP_ZDRBROJ.FieldName = "P_ZDRBROJ"
        Me.colP_ZDRBROJ.Name = "colP_ZDRBROJ"
        Me.colP_ZDRBROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_MJESTOISPLATE
        '
        Me.colP_MJESTOISPLATE.FieldName = "P_MJESTOISPLATE"
        Me.colP_MJESTOISPLATE.Name = "colP_MJESTOISPLATE"
        Me.colP_MJESTOISPLATE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_TEKUCI
        '
        Me.colP_TEKUCI.FieldName = "P_TEKUCI"
        Me.colP_TEKUCI.Name = "colP_TEKUCI"
        Me.colP_TEKUCI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_KOEFPLATE
        '
        Me.colP_KOEFPLATE.FieldName = "P_KOEFPLATE"
        Me.colP_KOEFPLATE.Name = "colP_KOEFPLATE"
        Me.colP_KOEFPLATE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_MR_GOD
        '
        Me.colP_MR_GOD.FieldName = "P_MR_GOD"
        Me.colP_MR_GOD.Name = "colP_MR_GOD"
        Me.colP_MR_GOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_MR_KOEF
        '
        Me.colP_MR_KOEF.FieldName = "P_MR_KOEF"
        Me.colP_MR_KOEF.Name = "colP_MR_KOEF"
        Me.colP_MR_KOEF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_MR_AZUR
        '
        Me.colP_MR_AZUR.AppearanceCell.Options.UseTextOptions = True
        Me.colP_MR_AZUR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_MR_AZUR.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_MR_AZUR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_MR_AZUR.FieldName = "P_MR_AZUR"
        Me.colP_MR_AZUR.Name = "colP_MR_AZUR"
        Me.colP_MR_AZUR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_OTISAO
        '
        Me.colP_OTISAO.AppearanceCell.Options.UseTextOptions = True
        Me.colP_OTISAO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_OTISAO.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_OTISAO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_OTISAO.FieldName = "P_OTISAO"
        Me.colP_OTISAO.Name = "colP_OTISAO"
        '
        'colP_WEB_PARTNER
        '
        Me.colP_WEB_PARTNER.FieldName = "P_WEB_PARTNER"
        Me.colP_WEB_PARTNER.Name = "colP_WEB_PARTNER"
        Me.colP_WEB_PARTNER.OptionsColumn.ShowInCustomizationForm = False
        '
        'colP_OBRJED
        '
        Me.colP_OBRJED.FieldName = "P_OBRJED"
        Me.colP_OBRJED.Name = "colP_OBRJED"
        Me.colP_OBRJED.OptionsColumn.ShowInCustomizationForm = False
        Me.colP_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colOJ_NAZIV
        '
        Me.colOJ_NAZIV.FieldName = "OJ_NAZIV"
        Me.colOJ_NAZIV.Name = "colOJ_NAZIV"
        Me.colOJ_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_DOSAO
        '
        Me.colP_DOSAO.AppearanceCell.Options.UseTextOptions = True
        Me.colP_DOSAO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_DOSAO.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_DOSAO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_DOSAO.FieldName = "P_DOSAO"
        Me.colP_DOSAO.Name = "colP_DOSAO"
        '
        'colP_PIB_LK
        '
        Me.colP_PIB_LK.FieldName = "P_PIB_LK"
        Me.colP_PIB_LK.Name = "colP_PIB_LK"
        Me.colP_PIB_LK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_DODATNIKOEF
        '
        Me.colP_DODATNIKOEF.FieldName = "P_DODATNIKOEF"
        Me.colP_DODATNIKOEF.Name = "colP_DODATNIKOEF"
        Me.colP_DODATNIKOEF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_USISTEMUPDV
        '
        Me.colP_USISTEMUPDV.FieldName = "P_USISTEMUPDV"
        Me.colP_USISTEMUPDV.Name = "colP_USISTEMUPDV"
        '
        'colP_PDVKnjiga
        '
        Me.colP_PDVKnjiga.FieldName = "P_PDVKNJIGAKIF"
        Me.colP_PDVKnjiga.Name = "colP_PDVKnjiga"
        Me.colP_PDVKnjiga.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_PDVKnjigaKUF
        '
        Me.colP_PDVKnjigaKUF.FieldName = "P_PDVKNJIGAKUF"
        Me.colP_PDVKnjigaKUF.Name = "colP_PDVKnjigaKUF"
        Me.colP_PDVKnjigaKUF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_IsVlasnik
        '
        Me.colP_IsVlasnik.FieldName = "P_ISVLASNIK"
        Me.colP_IsVlasnik.Name = "colP_IsVlasnik"
        '
        'colP_LICNI_KOEF_ODBITKA
        '
        Me.colP_LICNI_KOEF_ODBITKA.FieldName = "P_LICNI_KOEF_ODBITKA"
        Me.colP_LICNI_KOEF_ODBITKA.Name = "colP_LICNI_KOEF_ODBITKA"
        Me.colP_LICNI_KOEF_ODBITKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_IsZabranjeneFakture
        '
        Me.colP_IsZabranjeneFakture.FieldName = "P_ISZABRANJENEFAKTURE"
        Me.colP_IsZabranjeneFakture.Name = "colP_IsZabranjeneFakture"
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_TIPPARTNERA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colP_CentralaKupca
        '
        Me.colP_CentralaKupca.FieldName = "P_CENTRALAKUPCA"
        Me.colP_CentralaKupca.Name = "colP_CentralaKupca"
        Me.colP_CentralaKupca.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colCentralaKupca
        '
        Me.colCentralaKupca.FieldName = "CentralaKupca"
        Me.colCentralaKupca.Name = "colCentralaKupca"
        Me.colCentralaKupca.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_DOGOVORENIDPO
        '
        Me.colP_DOGOVORENIDPO.FieldName = "P_DOGOVORENIDPO"
        Me.colP_DOGOVORENIDPO.Name = "colP_DOGOVORENIDPO"
        Me.colP_DOGOVORENIDPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_MAKSIMALNIDUG
        '
        Me.colP_MAKSIMALNIDUG.DisplayFormat.FormatString = "n2"
        Me.colP_MAKSIMALNIDUG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_MAKSIMALNIDUG.FieldName = "P_MAKSIMALNIDUG"
        Me.colP_MAKSIMALNIDUG.Name = "colP_MAKSIMALNIDUG"
        Me.colP_MAKSIMALNIDUG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_DOGOVORENAKAMATA
        '
        Me.colP_DOGOVORENAKAMATA.FieldName = "P_DOGOVORENAKAMATA"
        Me.colP_DOGOVORENAKAMATA.Name = "colP_DOGOVORENAKAMATA"
        Me.colP_DOGOVORENAKAMATA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_UPOZORENJE
        '
        Me.colP_UPOZORENJE.FieldName = "P_UPOZORENJE"
        Me.colP_UPOZORENJE.Name = "colP_UPOZORENJE"
        Me.colP_UPOZORENJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_Aktivno
        '
        Me.colP_Aktivno.AppearanceCell.Options.UseTextOptions = True
        Me.colP_Aktivno.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_Aktivno.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_Aktivno.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colP_Aktivno.FieldName = "P_AKTIVNO"
        Me.colP_Aktivno.Name = "colP_Aktivno"
        Me.colP_Aktivno.OptionsColumn.AllowEdit = False
        Me.colP_Aktivno.OptionsColumn.AllowFocus = False
        '
        'colDrzavaPartnera
        '
        Me.colDrzavaPartnera.Caption = "DrzavaPartnera"
        Me.colDrzavaPartnera.FieldName = "DrzavaPartnera"
        Me.colDrzavaPartnera.Name = "colDrzavaPartnera"
        Me.colDrzavaPartnera.OptionsColumn.AllowEdit = False
        Me.colDrzavaPartnera.OptionsColumn.AllowFocus = False
        Me.colDrzavaPartnera.OptionsColumn.ShowInCustomizationForm = False
        Me.colDrzavaPartnera.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BENEFICIRANISTAZ
        '
        Me.colP_BENEFICIRANISTAZ.FieldName = "P_BENEFICIRANISTAZ"
        Me.colP_BENEFICIRANISTAZ.Name = "colP_BENEFICIRANISTAZ"
        Me.colP_BENEFICIRANISTAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_SPOL
        '
        Me.colP_SPOL.FieldName = "P_SPOL"
        Me.colP_SPOL.Name = "colP_SPOL"
        Me.colP_SPOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BROJDJECE
        '
        Me.colP_BROJDJECE.FieldName = "P_BROJDJECE"
        Me.colP_BROJDJECE.Name = "colP_BROJDJECE"
        Me.colP_BROJDJECE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BRACNOSTANJE
        '
        Me.colP_BRACNOSTANJE.FieldName = "P_BRACNOSTANJE"
        Me.colP_BRACNOSTANJE.Name = "colP_BRACNOSTANJE"
        Me.colP_BRACNOSTANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BENEFICIRANISTEPEN
        '
        Me.colP_BENEFICIRANISTEPEN.DisplayFormat.FormatString = "n2"
        Me.colP_BENEFICIRANISTEPEN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_BENEFICIRANISTEPEN.FieldName = "P_BENEFICIRANISTEPEN"
        Me.colP_BENEFICIRANISTEPEN.Name = "colP_BENEFICIRANISTEPEN"
        Me.colP_BENEFICIRANISTEPEN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BENEFICIRANISIFRA
        '
        Me.colP_BENEFICIRANISIFRA.FieldName = "P_BENEFICIRANISIFRA"
        Me.colP_BENEFICIRANISIFRA.Name = "colP_BENEFICIRANISIFRA"
        Me.colP_BENEFICIRANISIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BROJISPORUKA
        '
        Me.colP_BROJISPORUKA.FieldName = "P_BROJISPORUKA"
        Me.colP_BROJISPORUKA.Name = "colP_BROJISPORUKA"
        Me.colP_BROJISPORUKA.OptionsColumn.AllowEdit = False
        Me.colP_BROJISPORUKA.OptionsColumn.AllowFocus = False
        Me.colP_BROJISPORUKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_RANG
        '
        Me.colP_RANG.FieldName = "P_RANG"
        Me.colP_RANG.Name = "colP_RANG"
        Me.colP_RANG.OptionsColumn.AllowEdit = False
        Me.colP_RANG.OptionsColumn.AllowFocus = False
        Me.colP_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_RACUNISPLATE
        '
        Me.colP_RACUNISPLATE.FieldName = "P_RACUNISPLATE"
        Me.colP_RACUNISPLATE.Name = "colP_RACUNISPLATE"
        Me.colP_RACUNISPLATE.OptionsColumn.AllowEdit = False
        Me.colP_RACUNISPLATE.OptionsColumn.AllowFocus = False
        Me.colP_RACUNISPLATE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_BARKOD
        '
        Me.colP_BARKOD.FieldName = "P_BARKOD"
        Me.colP_BARKOD.Name = "colP_BARKOD"
        Me.colP_BARKOD.OptionsColumn.AllowEdit = False
        Me.colP_BARKOD.OptionsColumn.AllowFocus = False
        Me.colP_BARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_MAXDUGTIP
        '
        Me.colP_MAXDUGTIP.FieldName = "P_MAXDUGTIP"
        Me.colP_MAXDUGTIP.Name = "colP_MAXDUGTIP"
        Me.colP_MAXDUGTIP.OptionsColumn.AllowEdit = False
        Me.colP_MAXDUGTIP.OptionsColumn.AllowFocus = False
        Me.colP_MAXDUGTIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colK_KANTON
        '
        Me.colK_KANTON.FieldName = "K_KANTON"
        Me.colK_KANTON.Name = "colK_KANTON"
        Me.colK_KANTON.OptionsColumn.AllowEdit = False
        Me.colK_KANTON.OptionsColumn.AllowFocus = False
        Me.colK_KANTON.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colK_KANTON.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colDrzavaIme
        '
        Me.colDrzavaIme.FieldName = "DrzavaIme"
        Me.colDrzavaIme.Name = "colDrzavaIme"
        Me.colDrzavaIme.OptionsColumn.AllowEdit = False
        Me.colDrzavaIme.OptionsColumn.AllowFocus = False
        Me.colDrzavaIme.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_SATIRADA
        '
        Me.colP_SATIRADA.DisplayFormat.FormatString = "n2"
        Me.colP_SATIRADA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_SATIRADA.FieldName = "P_SATIRADA"
        Me.colP_SATIRADA.Name = "colP_SATIRADA"
        Me.colP_SATIRADA.OptionsColumn.AllowEdit = False
        Me.colP_SATIRADA.OptionsColumn.AllowFocus = False
        Me.colP_SATIRADA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_POVRSINA
        '
        Me.colP_POVRSINA.DisplayFormat.FormatString = "n2"
        Me.colP_POVRSINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_POVRSINA.FieldName = "P_POVRSINA"
        Me.colP_POVRSINA.Name = "colP_POVRSINA"
        Me.colP_POVRSINA.OptionsColumn.AllowEdit = False
        Me.colP_POVRSINA.OptionsColumn.AllowFocus = False
        Me.colP_POVRSINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_LATITUDE
        '
        Me.colP_LATITUDE.DisplayFormat.FormatString = "n8"
        Me.colP_LATITUDE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_LATITUDE.FieldName = "P_LATITUDE"
        Me.colP_LATITUDE.Name = "colP_LATITUDE"
        Me.colP_LATITUDE.OptionsColumn.AllowEdit = False
        Me.colP_LATITUDE.OptionsColumn.AllowFocus = False
        Me.colP_LATITUDE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_LONGITUDE
        '
        Me.colP_LONGITUDE.DisplayFormat.FormatString = "n8"
        Me.colP_LONGITUDE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_LONGITUDE.FieldName = "P_LONGITUDE"
        Me.colP_LONGITUDE.Name = "colP_LONGITUDE"
        Me.colP_LONGITUDE.OptionsColumn.AllowEdit = False
        Me.colP_LONGITUDE.OptionsColumn.AllowFocus = False
        Me.colP_LONGITUDE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_PLUKASE
        '
        Me.colP_PLUKASE.Caption = "PLU"
        Me.colP_PLUKASE.FieldName = "P_PLUKASE"
        Me.colP_PLUKASE.Name = "colP_PLUKASE"
        Me.colP_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colP_PLUKASE.OptionsColumn.AllowFocus = False
        '
        'colP_BROJDATUMUGOVORA
        '
        Me.colP_BROJDATUMUGOVORA.Caption = "GridColumn1"
        Me.colP_BROJDATUMUGOVORA.FieldName = "P_BROJDATUMUGOVORA"
        Me.colP_BROJDATUMUGOVORA.Name = "colP_BROJDATUMUGOVORA"
        Me.colP_BROJDATUMUGOVORA.OptionsColumn.AllowEdit = False
        Me.colP_BROJDATUMUGOVORA.OptionsColumn.AllowFocus = False
        Me.colP_BROJDATUMUGOVORA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_RADVRSTA
        '
        Me.colP_RADVRSTA.Caption = "GridColumn1"
        Me.colP_RADVRSTA.FieldName = "P_RADVRSTA"
        Me.colP_RADVRSTA.Name = "colP_RADVRSTA"
        Me.colP_RADVRSTA.OptionsColumn.AllowEdit = False
        Me.colP_RADVRSTA.OptionsColumn.AllowFocus = False
        Me.colP_RADVRSTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colP_PROBNIVRIJEME
        '
        Me.colP_PROBNIVRIJEME.Caption = "GridColumn1"
        Me.colP_PROBNIVRIJEME.FieldName = "P_PROBNIVRIJEME"
        Me.colP_PROBNIVRIJEME.Name = "colP_PROBNIVRIJEME"
        Me.colP_PROBNIVRIJEME.OptionsColumn.AllowEdit = False
        Me.colP_PROBNIVRIJEME.OptionsColumn.AllowFocus = False
        Me.colP_PROBNIVRIJEME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(873, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 8
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.Appearance.Options.UseFont = True
        Me.lblTip.Appearance.Options.UseTextOptions = True
        Me.lblTip.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblTip.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTip.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTip.Location = New System.Drawing.Point(0, 0)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Padding = New System.Windows.Forms.Padding(10, 10, 0, 0)
        Me.lblTip.Size = New System.Drawing.Size(950, 79)
        Me.lblTip.TabIndex = 0
        Me.lblTip.Text = "lblTip"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(914, 82)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 23
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 6
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(841, 649)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(841, 611)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 4
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrisi.Location = New System.Drawing.Point(841, 573)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 3
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(841, 535)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 2
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(841, 497)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 1
        Me.btnNovi.Text = "Novi"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Partneri"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "lorneTra EDI"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Partneri"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Šifrarnik partneri"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Partneri"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "Šifrarnik-Partneri"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GCC
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 50)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'pnl
        '
        Me.pnl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.pnl.Controls.Add(Me.LayoutControl1)
        Me.pnl.Location = New System.Drawing.Point(20, 180)
        Me.pnl.Name = "pnl"
        Me.pnl.Size = New System.Drawing.Size(817, 596)
        Me.pnl.TabIndex = 7
        Me.pnl.TabStop = True
        Me.pnl.Visible = False
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ceAktivno)
        Me.LayoutControl1.Controls.Add(Me.ceZaposleni)
        Me.LayoutControl1.Controls.Add(Me.LookUpGrad)
        Me.LayoutControl1.Controls.Add(Me.txtZIP)
        Me.LayoutControl1.Controls.Add(Me.txtNaziv)
        Me.LayoutControl1.Controls.Add(Me.txtAdresa)
        Me.LayoutControl1.Controls.Add(Me.cePravno)
        Me.LayoutControl1.Controls.Add(Me.ceFizicko)
        Me.LayoutControl1.Controls.Add(Me.txtJIB)
        Me.LayoutControl1.Controls.Add(Me.txtSifra)
        Me.LayoutControl1.Controls.Add(Me.btnPromjenaSifre)
        Me.LayoutControl1.Controls.Add(Me.lblObjasnjenjeMaxDugText)
        Me.LayoutControl1.Controls.Add(Me.deMaxDugVrijediOd)
        Me.LayoutControl1.Controls.Add(Me.cboVrstaMaxDuga)
        Me.LayoutControl1.Controls.Add(Me.MRURacunPosiljaoca)
        Me.LayoutControl1.Controls.Add(Me.txtBrojBesplatnihIsporuka)
        Me.LayoutControl1.Controls.Add(Me.LookUpObrJed)
        Me.LayoutControl1.Controls.Add(Me.txtPIB)
        Me.LayoutControl1.Controls.Add(Me.ceKamata)
        Me.LayoutControl1.Controls.Add(Me.seUgovoreniDPO)
        Me.LayoutControl1.Controls.Add(Me.ceMaksimalniDug)
        Me.LayoutControl1.Controls.Add(Me.txtDrugaValuta)
        Me.LayoutControl1.Controls.Add(Me.txtCentralaKupca)
        Me.LayoutControl1.Controls.Add(Me.ceZabraniFakturisanje)
        Me.LayoutControl1.Controls.Add(Me.LookUpKUF)
        Me.LayoutControl1.Controls.Add(Me.LookUpKIF)
        Me.LayoutControl1.Controls.Add(Me.txtBanka2)
        Me.LayoutControl1.Controls.Add(Me.txtRacun1)
        Me.LayoutControl1.Controls.Add(Me.txtRacun2)
        Me.LayoutControl1.Controls.Add(Me.MRUTipPartnera)
        Me.LayoutControl1.Controls.Add(Me.MRUBanka1)
        Me.LayoutControl1.Controls.Add(Me.ceUPDVSistemu)
        Me.LayoutControl1.Controls.Add(Me.ceLongitude)
        Me.LayoutControl1.Controls.Add(Me.ceLatitude)
        Me.LayoutControl1.Controls.Add(Me.cePovrsinaObjekta)
        Me.LayoutControl1.Controls.Add(Me.txtBarKodPartnera)
        Me.LayoutControl1.Controls.Add(Me.txtRang)
        Me.LayoutControl1.Controls.Add(Me.txtNapomena)
        Me.LayoutControl1.Controls.Add(Me.txtUpozorenje)
        Me.LayoutControl1.Controls.Add(Me.txtWebPassword)
        Me.LayoutControl1.Controls.Add(Me.LookUpWebPartner)
        Me.LayoutControl1.Controls.Add(Me.txtSud)
        Me.LayoutControl1.Controls.Add(Me.txtKontakt)
        Me.LayoutControl1.Controls.Add(Me.txtDirektor)
        Me.LayoutControl1.Controls.Add(Me.txtWeb)
        Me.LayoutControl1.Controls.Add(Me.txtEmail)
        Me.LayoutControl1.Controls.Add(Me.txtMobitel)
        Me.LayoutControl1.Controls.Add(Me.txtFax)
        Me.LayoutControl1.Controls.Add(Me.txtTelefon)
        Me.LayoutControl1.Controls.Add(Me.deDatumRodjenja)
        Me.LayoutControl1.Controls.Add(Me.GCDocs)
        Me.LayoutControl1.Controls.Add(Me.txtDrugiPodaci)
        Me.LayoutControl1.Controls.Add(Me.txtRazlogPrestanka)
        Me.LayoutControl1.Controls.Add(Me.txtMirovanjeStaza)
        Me.LayoutControl1.Controls.Add(Me.txtRadnoVrijeme)
        Me.LayoutControl1.Controls.Add(Me.txtNaznaka2)
        Me.LayoutControl1.Controls.Add(Me.txtNaznaka1)
        Me.LayoutControl1.Controls.Add(Me.txtRadInostranstvo)
        Me.LayoutControl1.Controls.Add(Me.txtProbniVrijeme)
        Me.LayoutControl1.Controls.Add(Me.txtRadVrsta)
        Me.LayoutControl1.Controls.Add(Me.txtBrojDatumUgovoraP)
        Me.LayoutControl1.Controls.Add(Me.txtBrojDatumUgovora)
        Me.LayoutControl1.Controls.Add(Me.txtMjestoRodjenja)
        Me.LayoutControl1.Controls.Add(Me.txtBrojDjece)
        Me.LayoutControl1.Controls.Add(Me.deDatumDolaska)
        Me.LayoutControl1.Controls.Add(Me.deDatumOdlaska)
        Me.LayoutControl1.Controls.Add(Me.MRUZanimanje)
        Me.LayoutControl1.Controls.Add(Me.MRUStrucnaSprema)
        Me.LayoutControl1.Controls.Add(Me.txtRadnoMjesto)
        Me.LayoutControl1.Controls.Add(Me.MRUSpol)
        Me.LayoutControl1.Controls.Add(Me.MRUBracnoStanje)
        Me.LayoutControl1.Controls.Add(Me.txtDozvolaBoravka)
        Me.LayoutControl1.Controls.Add(Me.txtRanijiStaz)
        Me.LayoutControl1.Controls.Add(Me.txtPIORanijiStaz)
        Me.LayoutControl1.Controls.Add(Me.ceSatiRada)
        Me.LayoutControl1.Controls.Add(Me.ceBeneficiraniStepen)
        Me.LayoutControl1.Controls.Add(Me.txtBeneficiraniSifra)
        Me.LayoutControl1.Controls.Add(Me.ceBeneficiraniStaz)
        Me.LayoutControl1.Controls.Add(Me.CEVlasnik)
        Me.LayoutControl1.Controls.Add(Me.txtTekuciRacun)
        Me.LayoutControl1.Controls.Add(Me.txtZdravstveniBroj)
        Me.LayoutControl1.Controls.Add(Me.dePromjenaGodinaStaza)
        Me.LayoutControl1.Controls.Add(Me.ceKoeficijent)
        Me.LayoutControl1.Controls.Add(Me.ceDodatniKoeficijent)
        Me.LayoutControl1.Controls.Add(Me.ceKoeficijentLicnogOdbitka)
        Me.LayoutControl1.Controls.Add(Me.ceGodineStaza)
        Me.LayoutControl1.Controls.Add(Me.ceKoeficijentMinulog)
        Me.LayoutControl1.Controls.Add(Me.txtOdjel)
        Me.LayoutControl1.Controls.Add(Me.txtMjestoIsplate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.AllowFocusTabbedGroups = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(813, 592)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ceAktivno
        '
        Me.ceAktivno.Location = New System.Drawing.Point(527, 12)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(274, 20)
        Me.ceAktivno.StyleController = Me.LayoutControl1
        Me.ceAktivno.TabIndex = 2
        '
        'ceZaposleni
        '
        Me.ceZaposleni.EnterMoveNextControl = True
        Me.ceZaposleni.Location = New System.Drawing.Point(415, 110)
        Me.ceZaposleni.Name = "ceZaposleni"
        Me.ceZaposleni.Properties.Caption = "ceZaposleni"
        Me.ceZaposleni.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.ceZaposleni.Properties.RadioGroupIndex = 1
        Me.ceZaposleni.Size = New System.Drawing.Size(121, 20)
        Me.ceZaposleni.StyleController = Me.LayoutControl1
        Me.ceZaposleni.TabIndex = 1
        Me.ceZaposleni.TabStop = False
        '
        'LookUpGrad
        '
        Me.LookUpGrad.EnterMoveNextControl = True
        Me.LookUpGrad.Location = New System.Drawing.Point(144, 86)
        Me.LookUpGrad.Name = "LookUpGrad"
        Me.LookUpGrad.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpGrad.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpGrad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpGrad.Properties.ImmediatePopup = True
        Me.LookUpGrad.Properties.NullText = ""
        Me.LookUpGrad.Properties.ShowFooter = False
        Me.LookUpGrad.Properties.ShowHeader = False
        Me.LookUpGrad.Size = New System.Drawing.Size(219, 20)
        Me.LookUpGrad.StyleController = Me.LayoutControl1
        Me.LookUpGrad.TabIndex = 6
        '
        'txtZIP
        '
        Me.txtZIP.EditValue = ""
        Me.txtZIP.EnterMoveNextControl = True
        Me.txtZIP.Location = New System.Drawing.Point(507, 86)
        Me.txtZIP.Name = "txtZIP"
        Me.txtZIP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZIP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZIP.Properties.MaxLength = 16
        Me.txtZIP.Size = New System.Drawing.Size(294, 20)
        Me.txtZIP.StyleController = Me.LayoutControl1
        Me.txtZIP.TabIndex = 7
        '
        'txtNaziv
        '
        Me.txtNaziv.EditValue = ""
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(144, 38)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 150
        Me.txtNaziv.Size = New System.Drawing.Size(657, 20)
        Me.txtNaziv.StyleController = Me.LayoutControl1
        Me.txtNaziv.TabIndex = 3
        '
        'txtAdresa
        '
        Me.txtAdresa.EditValue = ""
        Me.txtAdresa.EnterMoveNextControl = True
        Me.txtAdresa.Location = New System.Drawing.Point(507, 62)
        Me.txtAdresa.Name = "txtAdresa"
        Me.txtAdresa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAdresa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAdresa.Properties.MaxLength = 50
        Me.txtAdresa.Size = New System.Drawing.Size(294, 20)
        Me.txtAdresa.StyleController = Me.LayoutControl1
        Me.txtAdresa.TabIndex = 5
        '
        'cePravno
        '
        Me.cePravno.EditValue = True
        Me.cePravno.EnterMoveNextControl = True
        Me.cePravno.Location = New System.Drawing.Point(12, 110)
        Me.cePravno.Name = "cePravno"
        Me.cePravno.Properties.Caption = "cePravno"
        Me.cePravno.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cePravno.Properties.RadioGroupIndex = 1
        Me.cePravno.Size = New System.Drawing.Size(197, 20)
        Me.cePravno.StyleController = Me.LayoutControl1
        Me.cePravno.TabIndex = 8
        '
        'ceFizicko
        '
        Me.ceFizicko.EnterMoveNextControl = True
        Me.ceFizicko.Location = New System.Drawing.Point(213, 110)
        Me.ceFizicko.Name = "ceFizicko"
        Me.ceFizicko.Properties.Caption = "ceFizicko"
        Me.ceFizicko.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.ceFizicko.Properties.RadioGroupIndex = 1
        Me.ceFizicko.Size = New System.Drawing.Size(198, 20)
        Me.ceFizicko.StyleController = Me.LayoutControl1
        Me.ceFizicko.TabIndex = 1
        Me.ceFizicko.TabStop = False
        '
        'txtJIB
        '
        Me.txtJIB.EditValue = ""
        Me.txtJIB.EnterMoveNextControl = True
        Me.txtJIB.Location = New System.Drawing.Point(144, 62)
        Me.txtJIB.Name = "txtJIB"
        Me.txtJIB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtJIB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtJIB.Properties.MaxLength = 13
        Me.txtJIB.Size = New System.Drawing.Size(219, 20)
        Me.txtJIB.StyleController = Me.LayoutControl1
        Me.txtJIB.TabIndex = 4
        '
        'txtSifra
        '
        Me.txtSifra.EditValue = ""
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(144, 12)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(219, 20)
        Me.txtSifra.StyleController = Me.LayoutControl1
        Me.txtSifra.TabIndex = 0
        '
        'btnPromjenaSifre
        '
        Me.btnPromjenaSifre.Location = New System.Drawing.Point(367, 12)
        Me.btnPromjenaSifre.Name = "btnPromjenaSifre"
        Me.btnPromjenaSifre.Size = New System.Drawing.Size(43, 22)
        Me.btnPromjenaSifre.StyleController = Me.LayoutControl1
        Me.btnPromjenaSifre.TabIndex = 1
        Me.btnPromjenaSifre.TabStop = False
        Me.btnPromjenaSifre.Text = "..."
        '
        'ceLongitude
        '
        Me.ceLongitude.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ceLongitude.Enabled = False
        Me.ceLongitude.EnterMoveNextControl = True
        Me.ceLongitude.Location = New System.Drawing.Point(518, 362)
        Me.ceLongitude.Name = "ceLongitude"
        Me.ceLongitude.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceLongitude.Properties.DisplayFormat.FormatString = "n8"
        Me.ceLongitude.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceLongitude.Properties.EditFormat.FormatString = "n8"
        Me.ceLongitude.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceLongitude.Size = New System.Drawing.Size(271, 20)
        Me.ceLongitude.StyleController = Me.LayoutControl1
        Me.ceLongitude.TabIndex = 1
        Me.ceLongitude.TabStop = False
        '
        'ceLatitude
        '
        Me.ceLatitude.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ceLatitude.Enabled = False
        Me.ceLatitude.EnterMoveNextControl = True
        Me.ceLatitude.Location = New System.Drawing.Point(518, 338)
        Me.ceLatitude.Name = "ceLatitude"
        Me.ceLatitude.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceLatitude.Properties.DisplayFormat.FormatString = "n8"
        Me.ceLatitude.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceLatitude.Properties.EditFormat.FormatString = "n8"
        Me.ceLatitude.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceLatitude.Size = New System.Drawing.Size(271, 20)
        Me.ceLatitude.StyleController = Me.LayoutControl1
        Me.ceLatitude.TabIndex = 1
        Me.ceLatitude.TabStop = False
        '
        'cePovrsinaObjekta
        '
        Me.cePovrsinaObjekta.EnterMoveNextControl = True
        Me.cePovrsinaObjekta.Location = New System.Drawing.Point(518, 314)
        Me.cePovrsinaObjekta.Name = "cePovrsinaObjekta"
        Me.cePovrsinaObjekta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePovrsinaObjekta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePovrsinaObjekta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePovrsinaObjekta.Properties.DisplayFormat.FormatString = "n2"
        Me.cePovrsinaObjekta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePovrsinaObjekta.Properties.EditFormat.FormatString = "n2"
        Me.cePovrsinaObjekta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePovrsinaObjekta.Size = New System.Drawing.Size(271, 20)
        Me.cePovrsinaObjekta.StyleController = Me.LayoutControl1
        Me.cePovrsinaObjekta.TabIndex = 1
        '
        'txtBarKodPartnera
        '
        Me.txtBarKodPartnera.EnterMoveNextControl = True
        Me.txtBarKodPartnera.Location = New System.Drawing.Point(156, 314)
        Me.txtBarKodPartnera.Name = "txtBarKodPartnera"
        Me.txtBarKodPartnera.Properties.MaxLength = 50
        Me.txtBarKodPartnera.Size = New System.Drawing.Size(218, 20)
        Me.txtBarKodPartnera.StyleController = Me.LayoutControl1
        Me.txtBarKodPartnera.TabIndex = 1
        '
        'txtRang
        '
        Me.txtRang.EnterMoveNextControl = True
        Me.txtRang.Location = New System.Drawing.Point(156, 290)
        Me.txtRang.Name = "txtRang"
        Me.txtRang.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRang.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRang.Size = New System.Drawing.Size(218, 20)
        Me.txtRang.StyleController = Me.LayoutControl1
        Me.txtRang.TabIndex = 1
        '
        'txtNapomena
        '
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(156, 338)
    End Sub
End Class
