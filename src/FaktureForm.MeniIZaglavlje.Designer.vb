Partial Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureForm))
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        Me.GCZag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Location = New System.Drawing.Point(0, 56)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(688, 251)
        Me.GCZag.TabIndex = 2
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_new, Me.cm_NewTemp, Me.cm_Brisi, Me.ToolStripMenuItem2, Me.cm_SerBr, Me.cm_Lokacije, Me.cm_UCD, Me.cm_Rokovi, Me.ToolStripMenuItem3, Me.cm_kopiranje, Me.cm_PreuzmiNC, Me.cm_autoFakture, Me.cm_FaktureTemplate, Me.cm_KreirajStornoDok, Me.Cm_NovaFaktura, Me.cm_Email, Me.cm_EmailSaListom, Me.cm_KontrolaCijena, Me.cm_PromjenaPrimaoca, Me.cm_Split, Me.ToolStripMenuItem5, Me.cm_GlobPopust, Me.cm_provjeraPomocneEvidencije, Me.cm_razduziOdHotel, Me.ToolStripSeparator2, Me.cm_FEFOUnion, Me.cm_OtplatniPlan, Me.cm_oznaka, Me.cm_AzurirajDodatniTest, Me.cm_KreirajPomDok, Me.cm_LabelaDOC, Me.cm_KontrolaIzlaza, Me.cm_eMail_CC_EL, Me.cm_KreirajKO, Me.cm_AzurirajStatusIsporuke})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(248, 888)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(247, 26)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(244, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(247, 26)
        Me.cm_new.Text = "cm_new"
        '
        'cm_NewTemp
        '
        Me.cm_NewTemp.Image = CType(resources.GetObject("cm_NewTemp.Image"), System.Drawing.Image)
        Me.cm_NewTemp.Name = "cm_NewTemp"
        Me.cm_NewTemp.Size = New System.Drawing.Size(247, 26)
        Me.cm_NewTemp.Text = "cm_NewTemp"
        '
        'cm_Brisi
        '
        Me.cm_Brisi.Image = CType(resources.GetObject("cm_Brisi.Image"), System.Drawing.Image)
        Me.cm_Brisi.Name = "cm_Brisi"
        Me.cm_Brisi.Size = New System.Drawing.Size(247, 26)
        Me.cm_Brisi.Text = "cm_Brisi"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(244, 6)
        '
        'cm_SerBr
        '
        Me.cm_SerBr.Image = CType(resources.GetObject("cm_SerBr.Image"), System.Drawing.Image)
        Me.cm_SerBr.Name = "cm_SerBr"
        Me.cm_SerBr.Size = New System.Drawing.Size(247, 26)
        Me.cm_SerBr.Text = "cm_SerBr"
        '
        'cm_Lokacije
        '
        Me.cm_Lokacije.Image = CType(resources.GetObject("cm_Lokacije.Image"), System.Drawing.Image)
        Me.cm_Lokacije.Name = "cm_Lokacije"
        Me.cm_Lokacije.Size = New System.Drawing.Size(247, 26)
        Me.cm_Lokacije.Text = "cm_Lokacije"
        '
        'cm_UCD
        '
        Me.cm_UCD.Image = CType(resources.GetObject("cm_UCD.Image"), System.Drawing.Image)
        Me.cm_UCD.Name = "cm_UCD"
        Me.cm_UCD.Size = New System.Drawing.Size(247, 26)
        Me.cm_UCD.Text = "cm_UCD"
        '
        'cm_Rokovi
        '
        Me.cm_Rokovi.Image = CType(resources.GetObject("cm_Rokovi.Image"), System.Drawing.Image)
        Me.cm_Rokovi.Name = "cm_Rokovi"
        Me.cm_Rokovi.Size = New System.Drawing.Size(247, 26)
        Me.cm_Rokovi.Text = "cm_Rokovi"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(244, 6)
        '
        'cm_kopiranje
        '
        Me.cm_kopiranje.Image = CType(resources.GetObject("cm_kopiranje.Image"), System.Drawing.Image)
        Me.cm_kopiranje.Name = "cm_kopiranje"
        Me.cm_kopiranje.Size = New System.Drawing.Size(247, 26)
        Me.cm_kopiranje.Text = "cm_Kopiranje"
        '
        'cm_PreuzmiNC
        '
        Me.cm_PreuzmiNC.Name = "cm_PreuzmiNC"
        Me.cm_PreuzmiNC.Size = New System.Drawing.Size(247, 26)
        Me.cm_PreuzmiNC.Text = "cm_PreuzmiNC"
        '
        'cm_autoFakture
        '
        Me.cm_autoFakture.Image = CType(resources.GetObject("cm_autoFakture.Image"), System.Drawing.Image)
        Me.cm_autoFakture.Name = "cm_autoFakture"
        Me.cm_autoFakture.Size = New System.Drawing.Size(247, 26)
        Me.cm_autoFakture.Text = "cm_AutoFakture"
        '
        'cm_FaktureTemplate
        '
        Me.cm_FaktureTemplate.Image = CType(resources.GetObject("cm_FaktureTemplate.Image"), System.Drawing.Image)
        Me.cm_FaktureTemplate.Name = "cm_FaktureTemplate"
        Me.cm_FaktureTemplate.Size = New System.Drawing.Size(247, 26)
        Me.cm_FaktureTemplate.Text = "cm_FaktureTemplate"
        '
        'cm_KreirajStornoDok
        '
        Me.cm_KreirajStornoDok.Image = CType(resources.GetObject("cm_KreirajStornoDok.Image"), System.Drawing.Image)
        Me.cm_KreirajStornoDok.Name = "cm_KreirajStornoDok"
        Me.cm_KreirajStornoDok.Size = New System.Drawing.Size(247, 26)
        Me.cm_KreirajStornoDok.Text = "cm_KreirajStornoDok"
        '
        'Cm_NovaFaktura
        '
        Me.Cm_NovaFaktura.Image = CType(resources.GetObject("Cm_NovaFaktura.Image"), System.Drawing.Image)
        Me.Cm_NovaFaktura.Name = "Cm_NovaFaktura"
        Me.Cm_NovaFaktura.Size = New System.Drawing.Size(247, 26)
        Me.Cm_NovaFaktura.Text = "cm_NovaFaktura"
        '
        'cm_Email
        '
        Me.cm_Email.Image = CType(resources.GetObject("cm_Email.Image"), System.Drawing.Image)
        Me.cm_Email.Name = "cm_Email"
        Me.cm_Email.Size = New System.Drawing.Size(247, 26)
        Me.cm_Email.Text = "cm_Email"
        '
        'cm_EmailSaListom
        '
        Me.cm_EmailSaListom.Image = CType(resources.GetObject("cm_EmailSaListom.Image"), System.Drawing.Image)
        Me.cm_EmailSaListom.Name = "cm_EmailSaListom"
        Me.cm_EmailSaListom.Size = New System.Drawing.Size(247, 26)
        Me.cm_EmailSaListom.Text = "cm_EmailSaListom"
        '
        'cm_KontrolaCijena
        '
        Me.cm_KontrolaCijena.Image = CType(resources.GetObject("cm_KontrolaCijena.Image"), System.Drawing.Image)
        Me.cm_KontrolaCijena.Name = "cm_KontrolaCijena"
        Me.cm_KontrolaCijena.Size = New System.Drawing.Size(247, 26)
        Me.cm_KontrolaCijena.Text = "cm_KontrolaCijena"
        '
        'cm_PromjenaPrimaoca
        '
        Me.cm_PromjenaPrimaoca.Image = CType(resources.GetObject("cm_PromjenaPrimaoca.Image"), System.Drawing.Image)
        Me.cm_PromjenaPrimaoca.Name = "cm_PromjenaPrimaoca"
        Me.cm_PromjenaPrimaoca.Size = New System.Drawing.Size(247, 26)
        Me.cm_PromjenaPrimaoca.Text = "cm_PromjenaPrimaoca"
        '
        'cm_Split
        '
        Me.cm_Split.Image = CType(resources.GetObject("cm_Split.Image"), System.Drawing.Image)
        Me.cm_Split.Name = "cm_Split"
        Me.cm_Split.Size = New System.Drawing.Size(247, 26)
        Me.cm_Split.Text = "cm_Split"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(244, 6)
        '
        'cm_GlobPopust
        '
        Me.cm_GlobPopust.Image = CType(resources.GetObject("cm_GlobPopust.Image"), System.Drawing.Image)
        Me.cm_GlobPopust.Name = "cm_GlobPopust"
        Me.cm_GlobPopust.Size = New System.Drawing.Size(247, 26)
        Me.cm_GlobPopust.Text = "cm_GlobPopust"
        '
        'cm_provjeraPomocneEvidencije
        '
        Me.cm_provjeraPomocneEvidencije.Image = CType(resources.GetObject("cm_provjeraPomocneEvidencije.Image"), System.Drawing.Image)
        Me.cm_provjeraPomocneEvidencije.Name = "cm_provjeraPomocneEvidencije"
        Me.cm_provjeraPomocneEvidencije.Size = New System.Drawing.Size(247, 26)
        Me.cm_provjeraPomocneEvidencije.Text = "cm_provjeraPomocneEvidencije"
        '
        'cm_razduziOdHotel
        '
        Me.cm_razduziOdHotel.Name = "cm_razduziOdHotel"
        Me.cm_razduziOdHotel.Size = New System.Drawing.Size(247, 26)
        Me.cm_razduziOdHotel.Text = "cm_razduziOdHotel"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(244, 6)
        '
        'cm_FEFOUnion
        '
        Me.cm_FEFOUnion.Image = CType(resources.GetObject("cm_FEFOUnion.Image"), System.Drawing.Image)
        Me.cm_FEFOUnion.Name = "cm_FEFOUnion"
        Me.cm_FEFOUnion.Size = New System.Drawing.Size(247, 26)
        Me.cm_FEFOUnion.Text = "cm_FEFOUnion"
        '
        'cm_OtplatniPlan
        '
        Me.cm_OtplatniPlan.Image = CType(resources.GetObject("cm_OtplatniPlan.Image"), System.Drawing.Image)
        Me.cm_OtplatniPlan.Name = "cm_OtplatniPlan"
        Me.cm_OtplatniPlan.Size = New System.Drawing.Size(247, 26)
        Me.cm_OtplatniPlan.Text = "cm_OtplatniPlan"
        '
        'cm_oznaka
        '
        Me.cm_oznaka.Image = CType(resources.GetObject("cm_oznaka.Image"), System.Drawing.Image)
        Me.cm_oznaka.Name = "cm_oznaka"
        Me.cm_oznaka.Size = New System.Drawing.Size(247, 26)
        Me.cm_oznaka.Text = "cm_oznaka"
        '
        'cm_AzurirajDodatniTest
        '
        Me.cm_AzurirajDodatniTest.Image = CType(resources.GetObject("cm_AzurirajDodatniTest.Image"), System.Drawing.Image)
        Me.cm_AzurirajDodatniTest.Name = "cm_AzurirajDodatniTest"
        Me.cm_AzurirajDodatniTest.Size = New System.Drawing.Size(247, 26)
        Me.cm_AzurirajDodatniTest.Text = "cm_AzurirajDodatniTest"
        '
        'cm_KreirajPomDok
        '
        Me.cm_KreirajPomDok.Image = CType(resources.GetObject("cm_KreirajPomDok.Image"), System.Drawing.Image)
        Me.cm_KreirajPomDok.Name = "cm_KreirajPomDok"
        Me.cm_KreirajPomDok.Size = New System.Drawing.Size(247, 26)
        Me.cm_KreirajPomDok.Text = "cm_KreirajPomDok"
        '
        'cm_LabelaDOC
        '
        Me.cm_LabelaDOC.Name = "cm_LabelaDOC"
        Me.cm_LabelaDOC.Size = New System.Drawing.Size(247, 26)
        Me.cm_LabelaDOC.Text = "cm_LabelaDOC"
        '
        'cm_KontrolaIzlaza
        '
        Me.cm_KontrolaIzlaza.Name = "cm_KontrolaIzlaza"
        Me.cm_KontrolaIzlaza.Size = New System.Drawing.Size(247, 26)
        Me.cm_KontrolaIzlaza.Text = "cm_KontrolaIzlaza"
        '
        'cm_eMail_CC_EL
        '
        Me.cm_eMail_CC_EL.Name = "cm_eMail_CC_EL"
        Me.cm_eMail_CC_EL.Size = New System.Drawing.Size(247, 26)
        Me.cm_eMail_CC_EL.Text = "cm_eMail_CC_EL"
        '
        'cm_KreirajKO
        '
        Me.cm_KreirajKO.Name = "cm_KreirajKO"
        Me.cm_KreirajKO.Size = New System.Drawing.Size(247, 26)
        Me.cm_KreirajKO.Text = "cm_KreirajKO"
        '
        'cm_AzurirajStatusIsporuke
        '
        Me.cm_AzurirajStatusIsporuke.Name = "cm_AzurirajStatusIsporuke"
        Me.cm_AzurirajStatusIsporuke.Size = New System.Drawing.Size(247, 26)
        Me.cm_AzurirajStatusIsporuke.Text = "cm_azurirajStatusIsporuke"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.col_DOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_DPO, Me.colRMZ_PRIMALAC, Me.colRMZ_PRIMALACOPIS, Me.colRMZ_VALUTA, Me.colRMZ_DOKPRATECI, Me.colRMZ_BF, Me.colRMZ_RF, Me.colRMZ_POS_KASA, Me.colRMZ_VD, Me.colRMZ_PodVD, Me.colRMZ_KNJIZENO, Me.colRMZ_DDC, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colSCH_ID, Me.colRMZ_OTAC_ID, Me.colRMZ_REAL_UGOVORID, Me.colRMZ_POS_SMJENA, Me.colRMZ_POS_STATUS, Me.colRMZ_POS_STOL, Me.colRMZ_POS_IZNOSSABODOVA, Me.colRMZ_POS_SIFRAOSIGURANJA, Me.colRMZ_MJESEC_PUMPA, Me.colRMZ_GODINA_PISTOLJ, Me.colP_TIPPARTNERA, Me.colRMZ_ISPORUKA_NACIN, Me.colRMZ_ISPORUKA_STATUS, Me.colRMZ_ISPORUKA_BROJ, Me.colRMZ_ISPORUKA_BESPLATNA, Me.colISPORUKA_STATUS, Me.colISPORUKA_NACIN, Me.colVPV, Me.colMPV, Me.colRMZ_DATUM_VRIJEME, Me.colRMZ_FAKIZNOS, Me.colRMZ_VOZAC, Me.colRMZ_FAKPOPUST, Me.colUPLATA, Me.colRMZ_NAPOMENA, Me.colPDVKM, Me.colRMZ_NARUDZBA, Me.colRMZ_DATNARUDZBE})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPV", Me.colVPV, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MPV", Me.colMPV, "{0:n2}")})
        Me.GVZag.IndicatorWidth = 30
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowFooter = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_SKLADISTE, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        '
        'col_DOCFLAG
        '
        Me.col_DOCFLAG.Caption = "doc flag"
        Me.col_DOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.col_DOCFLAG.FieldName = "DOCFLAG"
        Me.col_DOCFLAG.Name = "col_DOCFLAG"
        Me.col_DOCFLAG.OptionsColumn.AllowEdit = False
        Me.col_DOCFLAG.OptionsColumn.AllowFocus = False
        Me.col_DOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMove = False
        Me.col_DOCFLAG.OptionsColumn.AllowSize = False
        Me.col_DOCFLAG.OptionsColumn.FixedWidth = True
        Me.col_DOCFLAG.OptionsColumn.ShowCaption = False
        Me.col_DOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.col_DOCFLAG.OptionsFilter.AllowAutoFilter = False
        Me.col_DOCFLAG.OptionsFilter.AllowFilter = False
        Me.col_DOCFLAG.Visible = True
        Me.col_DOCFLAG.VisibleIndex = 0
        Me.col_DOCFLAG.Width = 41
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        Me.Rep_ImageCombo.SmallImages = Me.imlDoc
        '
        'imlDoc
        '
        Me.imlDoc.ImageStream = CType(resources.GetObject("imlDoc.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlDoc.TransparentColor = System.Drawing.Color.Transparent
        Me.imlDoc.Images.SetKeyName(0, "transparentna.png")
        Me.imlDoc.Images.SetKeyName(1, "icon_attachment.gif")
        Me.imlDoc.Images.SetKeyName(2, "doc_excel_16.png")
        Me.imlDoc.Images.SetKeyName(3, "doc_image.png")
        Me.imlDoc.Images.SetKeyName(4, "doc_pdf_16.png")
        Me.imlDoc.Images.SetKeyName(5, "doc_txt_16.png")
        Me.imlDoc.Images.SetKeyName(6, "doc_word_16.png")
        Me.imlDoc.Images.SetKeyName(7, "doc_zip.png")
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.Caption = "sklad"
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.MinWidth = 75
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.Width = 86
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.Caption = "DOK"
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 100
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.Caption = "DATDOK"
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.Caption = "KUPACID"
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsColumn.FixedWidth = True
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 3
        Me.colRMZ_PARTNER.Width = 103
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.Caption = "KUPAC"
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 4
        Me.colPARTNERNAZIV.Width = 162
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.Caption = "OBRJEDID"
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 5
        Me.colRMZ_OBRJED.Width = 64
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.Caption = "OBRJED"
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DPO
        '
        Me.colRMZ_DPO.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DPO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DPO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DPO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DPO.Caption = "DPO"
        Me.colRMZ_DPO.DisplayFormat.FormatString = "d"
        Me.colRMZ_DPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DPO.FieldName = "RMZ_DPO"
        Me.colRMZ_DPO.Name = "colRMZ_DPO"
        Me.colRMZ_DPO.OptionsColumn.AllowEdit = False
        Me.colRMZ_DPO.OptionsColumn.AllowFocus = False
        Me.colRMZ_DPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DPO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DPO.Visible = True
        Me.colRMZ_DPO.VisibleIndex = 7
        Me.colRMZ_DPO.Width = 68
        '
        'colRMZ_PRIMALAC
        '
        Me.colRMZ_PRIMALAC.Caption = "PRIMALACID"
        Me.colRMZ_PRIMALAC.FieldName = "RMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.Name = "colRMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_PRIMALACOPIS
        '
        Me.colRMZ_PRIMALACOPIS.Caption = "PRIMALAC"
        Me.colRMZ_PRIMALACOPIS.FieldName = "PRIMALACNAZIV"
        Me.colRMZ_PRIMALACOPIS.Name = "colRMZ_PRIMALACOPIS"
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALACOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_VALUTA
        '
        Me.colRMZ_VALUTA.Caption = "VALUTA"
        Me.colRMZ_VALUTA.FieldName = "RMZ_VALUTA"
        Me.colRMZ_VALUTA.Name = "colRMZ_VALUTA"
        Me.colRMZ_VALUTA.OptionsColumn.AllowEdit = False
        Me.colRMZ_VALUTA.OptionsColumn.AllowFocus = False
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.Caption = "OTPREMNICE"
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_BF
        '
        Me.colRMZ_BF.Caption = "BF"
        Me.colRMZ_BF.FieldName = "RMZ_BF"
        Me.colRMZ_BF.Name = "colRMZ_BF"
        Me.colRMZ_BF.OptionsColumn.AllowEdit = False
        Me.colRMZ_BF.OptionsColumn.AllowFocus = False
        Me.colRMZ_BF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_BF.Visible = True
        Me.colRMZ_BF.VisibleIndex = 6
        Me.colRMZ_BF.Width = 56
        '
        'colRMZ_RF
        '
        Me.colRMZ_RF.Caption = "RF"
        Me.colRMZ_RF.FieldName = "RMZ_RF"
        Me.colRMZ_RF.Name = "colRMZ_RF"
        Me.colRMZ_RF.OptionsColumn.AllowEdit = False
        Me.colRMZ_RF.OptionsColumn.AllowFocus = False
        Me.colRMZ_RF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_KASA
        '
        Me.colRMZ_POS_KASA.Caption = "KASA"
        Me.colRMZ_POS_KASA.FieldName = "RMZ_POS_KASA"
        Me.colRMZ_POS_KASA.Name = "colRMZ_POS_KASA"
        Me.colRMZ_POS_KASA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_KASA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_KASA.OptionsColumn.FixedWidth = True
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.Caption = "VD"
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_PodVD
        '
        Me.colRMZ_PodVD.Caption = "PODVD"
        Me.colRMZ_PodVD.FieldName = "RMZ_PodVD"
        Me.colRMZ_PodVD.Name = "colRMZ_PodVD"
        Me.colRMZ_PodVD.OptionsColumn.AllowEdit = False
        Me.colRMZ_PodVD.OptionsColumn.AllowFocus = False
        Me.colRMZ_PodVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PodVD.Visible = True
        Me.colRMZ_PodVD.VisibleIndex = 8
        '
        'colRMZ_KNJIZENO
        '
        Me.colRMZ_KNJIZENO.Caption = "knjizeno"
        Me.colRMZ_KNJIZENO.FieldName = "RMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.Name = "colRMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colRMZ_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.Caption = "RMZ_DDC"
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.Caption = "vn"
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.Caption = "nalog"
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DATNALOG
        '
        Me.colRMZ_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.Caption = "DATNALOG"
        Me.colRMZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colRMZ_DATNALOG.Name = "colRMZ_DATNALOG"
        Me.colRMZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATNALOG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'colSCH_ID
        '
        Me.colSCH_ID.Caption = "SCH_ID"
        Me.colSCH_ID.FieldName = "SCH_ID"
        Me.colSCH_ID.Name = "colSCH_ID"
        Me.colSCH_ID.OptionsColumn.AllowEdit = False
        Me.colSCH_ID.OptionsColumn.AllowFocus = False
        Me.colSCH_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_OTAC_ID
        '
        Me.colRMZ_OTAC_ID.Caption = "OTAC_ID"
        Me.colRMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.Name = "colRMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_OTAC_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_OTAC_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_REAL_UGOVORID
        '
        Me.colRMZ_REAL_UGOVORID.FieldName = "RMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.Name = "colRMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowEdit = False
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowFocus = False
        Me.colRMZ_REAL_UGOVORID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_SMJENA
        '
        Me.colRMZ_POS_SMJENA.FieldName = "RMZ_POS_SMJENA"
        Me.colRMZ_POS_SMJENA.Name = "colRMZ_POS_SMJENA"
        Me.colRMZ_POS_SMJENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SMJENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SMJENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_STATUS
        '
        Me.colRMZ_POS_STATUS.FieldName = "RMZ_POS_STATUS"
        Me.colRMZ_POS_STATUS.Name = "colRMZ_POS_STATUS"
        Me.colRMZ_POS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_STATUS.OptionsColumn.AllowFocus = False
        '
        'colRMZ_POS_STOL
        '
        Me.colRMZ_POS_STOL.FieldName = "RMZ_POS_STOL"
        Me.colRMZ_POS_STOL.Name = "colRMZ_POS_STOL"
        Me.colRMZ_POS_STOL.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_STOL.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_STOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_IZNOSSABODOVA
        '
        Me.colRMZ_POS_IZNOSSABODOVA.FieldName = "RMZ_POS_IZNOSSABODOVA"
        Me.colRMZ_POS_IZNOSSABODOVA.Name = "colRMZ_POS_IZNOSSABODOVA"
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_SIFRAOSIGURANJA
        '
        Me.colRMZ_POS_SIFRAOSIGURANJA.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.Name = "colRMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colRMZ_MJESEC_PUMPA
        '
        Me.colRMZ_MJESEC_PUMPA.FieldName = "RMZ_MJESEC_PUMPA"
        Me.colRMZ_MJESEC_PUMPA.Name = "colRMZ_MJESEC_PUMPA"
        Me.colRMZ_MJESEC_PUMPA.OptionsColumn.AllowEdit = False
        Me.colRMZ_MJESEC_PUMPA.OptionsColumn.AllowFocus = False
        Me.colRMZ_MJESEC_PUMPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_GODINA_PISTOLJ
        '
        Me.colRMZ_GODINA_PISTOLJ.FieldName = "RMZ_GODINA_PISTOLJ"
        Me.colRMZ_GODINA_PISTOLJ.Name = "colRMZ_GODINA_PISTOLJ"
        Me.colRMZ_GODINA_PISTOLJ.OptionsColumn.AllowEdit = False
        Me.colRMZ_GODINA_PISTOLJ.OptionsColumn.AllowFocus = False
        Me.colRMZ_GODINA_PISTOLJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.Caption = "tippartnera"
        Me.colP_TIPPARTNERA.FieldName = "TipPartnera"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_ISPORUKA_NACIN
        '
        Me.colRMZ_ISPORUKA_NACIN.FieldName = "RMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.Name = "colRMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_ISPORUKA_STATUS
        '
        Me.colRMZ_ISPORUKA_STATUS.FieldName = "RMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.Name = "colRMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_ISPORUKA_BROJ
        '
        Me.colRMZ_ISPORUKA_BROJ.FieldName = "RMZ_ISPORUKA_BROJ"
        Me.colRMZ_ISPORUKA_BROJ.Name = "colRMZ_ISPORUKA_BROJ"
        Me.colRMZ_ISPORUKA_BROJ.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_BROJ.OptionsColumn.AllowFocus = False
        '
        'colRMZ_ISPORUKA_BESPLATNA
        '
        Me.colRMZ_ISPORUKA_BESPLATNA.FieldName = "RMZ_ISPORUKA_BESPLATNA"
        Me.colRMZ_ISPORUKA_BESPLATNA.Name = "colRMZ_ISPORUKA_BESPLATNA"
        Me.colRMZ_ISPORUKA_BESPLATNA.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_BESPLATNA.OptionsColumn.AllowFocus = False
        '
        'colISPORUKA_STATUS
        '
        Me.colISPORUKA_STATUS.FieldName = "ISPORUKA_STATUS"
        Me.colISPORUKA_STATUS.Name = "colISPORUKA_STATUS"
        Me.colISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        '
        'colISPORUKA_NACIN
        '
        Me.colISPORUKA_NACIN.FieldName = "ISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.Name = "colISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        '
        'colVPV
        '
        Me.colVPV.AppearanceCell.Options.UseTextOptions = True
        Me.colVPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPV.DisplayFormat.FormatString = "n2"
        Me.colVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPV.FieldName = "VPV"
        Me.colVPV.Name = "colVPV"
        Me.colVPV.OptionsColumn.AllowEdit = False
        Me.colVPV.OptionsColumn.AllowFocus = False
        Me.colVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPV", "{0:n2}")})
        '
        'colMPV
        '
        Me.colMPV.AppearanceCell.Options.UseTextOptions = True
        Me.colMPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPV.DisplayFormat.FormatString = "n2"
        Me.colMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.FieldName = "MPV"
        Me.colMPV.Name = "colMPV"
        Me.colMPV.OptionsColumn.AllowEdit = False
        Me.colMPV.OptionsColumn.AllowFocus = False
        Me.colMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MPV", "{0:n2}")})
        '
        'colRMZ_DATUM_VRIJEME
        '
        Me.colRMZ_DATUM_VRIJEME.DisplayFormat.FormatString = "t"
        Me.colRMZ_DATUM_VRIJEME.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATUM_VRIJEME.FieldName = "RMZ_DATUM_VRIJEME"
        Me.colRMZ_DATUM_VRIJEME.Name = "colRMZ_DATUM_VRIJEME"
        Me.colRMZ_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATUM_VRIJEME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'colRMZ_FAKIZNOS
        '
        Me.colRMZ_FAKIZNOS.Caption = "Stari ID Zaglavlja"
        Me.colRMZ_FAKIZNOS.FieldName = "RMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.Name = "colRMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowEdit = False
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowFocus = False
        Me.colRMZ_FAKIZNOS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_VOZAC
        '
        Me.colRMZ_VOZAC.FieldName = "RMZ_VOZAC"
        Me.colRMZ_VOZAC.Name = "colRMZ_VOZAC"
        Me.colRMZ_VOZAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_VOZAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_VOZAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_FAKPOPUST
        '
        Me.colRMZ_FAKPOPUST.Caption = "PossID"
        Me.colRMZ_FAKPOPUST.DisplayFormat.FormatString = "n0"
        Me.colRMZ_FAKPOPUST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_FAKPOPUST.FieldName = "RMZ_FAKPOPUST"
        Me.colRMZ_FAKPOPUST.Name = "colRMZ_FAKPOPUST"
        Me.colRMZ_FAKPOPUST.OptionsColumn.AllowEdit = False
        Me.colRMZ_FAKPOPUST.OptionsColumn.AllowFocus = False
        Me.colRMZ_FAKPOPUST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUPLATA
        '
        Me.colUPLATA.AppearanceCell.Options.UseTextOptions = True
        Me.colUPLATA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUPLATA.AppearanceHeader.Options.UseTextOptions = True
        Me.colUPLATA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUPLATA.Caption = "uplata"
        Me.colUPLATA.DisplayFormat.FormatString = "n2"
        Me.colUPLATA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUPLATA.FieldName = "UPLATA"
        Me.colUPLATA.Name = "colUPLATA"
        Me.colUPLATA.OptionsColumn.AllowEdit = False
        Me.colUPLATA.OptionsColumn.AllowFocus = False
        Me.colUPLATA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUPLATA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UPLATA", "{0:n2}")})
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.Caption = "napomena"
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_NAPOMENA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colPDVKM
        '
        Me.colPDVKM.AppearanceCell.Options.UseTextOptions = True
        Me.colPDVKM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDVKM.AppearanceHeader.Options.UseTextOptions = True
        Me.colPDVKM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDVKM.Caption = "PDV"
        Me.colPDVKM.DisplayFormat.FormatString = "n2"
        Me.colPDVKM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPDVKM.FieldName = "PDVKM"
        Me.colPDVKM.Name = "colPDVKM"
        Me.colPDVKM.OptionsColumn.AllowEdit = False
        Me.colPDVKM.OptionsColumn.AllowFocus = False
        Me.colPDVKM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPDVKM.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PDVKM", "{0:0.##}")})
        '
        'colRMZ_NARUDZBA
        '
        Me.colRMZ_NARUDZBA.FieldName = "RMZ_NARUDZBA"
        Me.colRMZ_NARUDZBA.Name = "colRMZ_NARUDZBA"
        Me.colRMZ_NARUDZBA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NARUDZBA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NARUDZBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DATNARUDZBE
        '
        Me.colRMZ_DATNARUDZBE.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATNARUDZBE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATNARUDZBE.FieldName = "RMZ_DATNARUDZBE"
        Me.colRMZ_DATNARUDZBE.Name = "colRMZ_DATNARUDZBE"
        Me.colRMZ_DATNARUDZBE.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATNARUDZBE.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATNARUDZBE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATNARUDZBE.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'SCC
        '
        Me.SCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(201, 1)
        Me.SCC.Margin = New System.Windows.Forms.Padding(1)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GroupControl2)
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.MinSize = 200
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Controls.Add(Me.pnlDole)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.ScrollBarSmallChange = 3
        Me.SCC.Size = New System.Drawing.Size(692, 625)
        Me.SCC.SplitterPosition = 306
        Me.SCC.TabIndex = 12
        Me.SCC.Text = "SplitContainerControl1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 54)
        Me.GroupControl2.TabIndex = 12
        Me.GroupControl2.Text = "GroupControl2"
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(9, 24)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 20
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 145
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(175, 20)
        Me.cboGodina.TabIndex = 2
        '
        'TableLayout
        '
        Me.TableLayout.ColumnCount = 2
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Controls.Add(Me.SCC, 1, 0)
        Me.TableLayout.Controls.Add(Me.TLV, 0, 0)
        Me.TableLayout.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout.Name = "TableLayout"
        Me.TableLayout.RowCount = 1
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Size = New System.Drawing.Size(894, 627)
        Me.TableLayout.TabIndex = 13
        '
        'TLV
        '
        Me.TLV.AllowDrop = True
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.TLV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLV.Location = New System.Drawing.Point(3, 3)
        Me.TLV.Name = "TLV"
        Me.TLV.OptionsBehavior.Editable = False
        Me.TLV.OptionsMenu.EnableColumnMenu = False
        Me.TLV.OptionsMenu.EnableFooterMenu = False
        Me.TLV.OptionsView.ShowColumns = False
        Me.TLV.OptionsView.ShowHorzLines = False
        Me.TLV.OptionsView.ShowIndicator = False
        Me.TLV.OptionsView.ShowVertLines = False
        Me.TLV.SelectImageList = Me.imageCollection1
        Me.TLV.Size = New System.Drawing.Size(194, 621)
        Me.TLV.TabIndex = 1
        '
        'tlvSKL_ID
        '
        Me.tlvSKL_ID.FieldName = "SKL_ID"
        Me.tlvSKL_ID.Name = "tlvSKL_ID"
        Me.tlvSKL_ID.OptionsColumn.AllowEdit = False
        Me.tlvSKL_ID.OptionsColumn.AllowFocus = False
        Me.tlvSKL_ID.OptionsColumn.AllowSort = False
        Me.tlvSKL_ID.OptionsColumn.FixedWidth = True
        Me.tlvSKL_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvSKL_NAZIV
        '
        Me.tlvSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.tlvSKL_NAZIV.MinWidth = 34
        Me.tlvSKL_NAZIV.Name = "tlvSKL_NAZIV"
        Me.tlvSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowSort = False
        Me.tlvSKL_NAZIV.Visible = True
        Me.tlvSKL_NAZIV.VisibleIndex = 0
        '
        'tlvVrstaPrava
        '
        Me.tlvVrstaPrava.Caption = "TreeListColumn1"
        Me.tlvVrstaPrava.FieldName = "VrstaPrava"
        Me.tlvVrstaPrava.Name = "tlvVrstaPrava"
        Me.tlvVrstaPrava.OptionsColumn.AllowEdit = False
        Me.tlvVrstaPrava.OptionsColumn.AllowFocus = False
        Me.tlvVrstaPrava.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvID
        '
        Me.tlvID.Caption = "TreeListColumn1"
        Me.tlvID.FieldName = "ID"
        Me.tlvID.Name = "tlvID"
        Me.tlvID.OptionsColumn.AllowEdit = False
        Me.tlvID.OptionsColumn.AllowFocus = False
        Me.tlvID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvParentID
        '
        Me.tlvParentID.Caption = "TreeListColumn1"
        Me.tlvParentID.FieldName = "ParentID"
        Me.tlvParentID.Name = "tlvParentID"
        Me.tlvParentID.OptionsColumn.AllowEdit = False
        Me.tlvParentID.OptionsColumn.AllowFocus = False
        Me.tlvParentID.OptionsColumn.ShowInCustomizationForm = False
        '
        'imageCollection1
        '
        Me.imageCollection1.ImageStream = CType(resources.GetObject("imageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection1.Images.SetKeyName(0, "Info.png")
        Me.imageCollection1.Images.SetKeyName(1, "Folder_Closed.png")
        Me.imageCollection1.Images.SetKeyName(2, "Folder_Opened.png")
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.lbnLimitKupca)
        Me.pnlZag.Controls.Add(Me.GCRealEstate)
        Me.pnlZag.Controls.Add(Me.blbSL2)
        Me.pnlZag.Controls.Add(Me.GLETenderi)
        Me.pnlZag.Controls.Add(Me.deDatumNarudzbe)
        Me.pnlZag.Controls.Add(Me.lblDatNarudzbe)
        Me.pnlZag.Controls.Add(Me.txtNarudzba)
        Me.pnlZag.Controls.Add(Me.lblNarudzba)
        Me.pnlZag.Controls.Add(Me.lbnVozac)
        Me.pnlZag.Controls.Add(Me.txtVozac)
        Me.pnlZag.Controls.Add(Me.lblVozac)
        Me.pnlZag.Controls.Add(Me.lblOznaka)
        Me.pnlZag.Controls.Add(Me.txtOznaka)
        Me.pnlZag.Controls.Add(Me.gcIsporuke)
        Me.pnlZag.Controls.Add(Me.LookUpValuta)
        Me.pnlZag.Controls.Add(Me.txtPrimalacOpis)
        Me.pnlZag.Controls.Add(Me.ComboVrstaFakture)
        Me.pnlZag.Controls.Add(Me.txtBF)
        Me.pnlZag.Controls.Add(Me.lblBF)
        Me.pnlZag.Controls.Add(Me.GCNacinPlacanja)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.ceStatVrijednostIzvoza)
        Me.pnlZag.Controls.Add(Me.lblStatVrijednostIzvoza)
        Me.pnlZag.Controls.Add(Me.txtRF)
        Me.pnlZag.Controls.Add(Me.lblRF)
        Me.pnlZag.Controls.Add(Me.deDatumOtpreme)
        Me.pnlZag.Controls.Add(Me.lblDatumOtpreme)
        Me.pnlZag.Controls.Add(Me.txtOtpremnica)
        Me.pnlZag.Controls.Add(Me.lblOtpremnica)
        Me.pnlZag.Controls.Add(Me.lblTender)
        Me.pnlZag.Controls.Add(Me.lblValuta)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.deDPO)
        Me.pnlZag.Controls.Add(Me.txtDpoDani)
        Me.pnlZag.Controls.Add(Me.lblDPO)
        Me.pnlZag.Controls.Add(Me.lblVrstaFakture)
        Me.pnlZag.Controls.Add(Me.lbnKontoPar)
        Me.pnlZag.Controls.Add(Me.txtKontoPar)
        Me.pnlZag.Controls.Add(Me.lblKontoPar)
        Me.pnlZag.Controls.Add(Me.txtPrimalac)
        Me.pnlZag.Controls.Add(Me.lblPrimalac)
        Me.pnlZag.Controls.Add(Me.lbnKupac)
        Me.pnlZag.Controls.Add(Me.txtKupac)
        Me.pnlZag.Controls.Add(Me.lblKupac)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.PictureEdit2)
        Me.pnlZag.Controls.Add(Me.PictureEdit1)
        Me.pnlZag.Controls.Add(Me.lblUpozorenje)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(920, 40)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(1130, 558)
        Me.pnlZag.TabIndex = 6
        Me.pnlZag.Visible = False
        '
        'lbnLimitKupca
        '
        Me.lbnLimitKupca.Location = New System.Drawing.Point(390, 44)
        Me.lbnLimitKupca.Name = "lbnLimitKupca"
        Me.lbnLimitKupca.Size = New System.Drawing.Size(64, 13)
        Me.lbnLimitKupca.TabIndex = 63
        Me.lbnLimitKupca.Text = "lbnLimitKupca"
        '
        'GCRealEstate
        '
        Me.GCRealEstate.Controls.Add(Me.lblRMZ_POS_STATUS)
        Me.GCRealEstate.Controls.Add(Me.lblRMZ_GODINA_PISTOLJ)
        Me.GCRealEstate.Controls.Add(Me.lblRMZ_MJESEC_PUMPA)
        Me.GCRealEstate.Controls.Add(Me.cboRMZ_POS_STATUS)
        Me.GCRealEstate.Controls.Add(Me.txtRMZ_GODINA_PISTOLJ)
        Me.GCRealEstate.Controls.Add(Me.txtRMZ_MJESEC_PUMPA)
    End Sub

End Class
