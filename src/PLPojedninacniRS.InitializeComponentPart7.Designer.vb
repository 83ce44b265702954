Partial Class PLPojedninacniRS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        ' 
        ' XrLabel1
        ' 
        XrLabel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        XrLabel1.CanGrow = False
        XrLabel1.Font = New Font("Tahoma", 8.25F)
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 35.58331F)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel1.SizeF = New SizeF(162.5829F, 17.79166F)
        XrLabel1.StylePriority.UseBorders = False
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.Text = "2. Adresa i sjedište"
        ' 
        ' lblFirma1
        ' 
        lblFirma1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        lblFirma1.CanGrow = False
        lblFirma1.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
        lblFirma1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 17.79165F)
        lblFirma1.Name = "lblFirma1"
        lblFirma1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblFirma1.SizeF = New SizeF(162.5829F, 17.79166F)
        lblFirma1.StylePriority.UseBorders = False
        lblFirma1.StylePriority.UseFont = False
        lblFirma1.Text = "1. Poslovno ime"
        ' 
        ' lblFirma0
        ' 
        lblFirma0.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        lblFirma0.CanGrow = False
        lblFirma0.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
        lblFirma0.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        lblFirma0.Name = "lblFirma0"
        lblFirma0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        lblFirma0.SizeF = New SizeF(386.5413F, 17.79166F)
        lblFirma0.StylePriority.UseBorders = False
        lblFirma0.StylePriority.UseFont = False
        lblFirma0.Text = "I PODACI O POSLODAVCU"
        ' 
        ' PageFooter
        ' 
        PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {txtCopyRight, XrPageInfo1, txtUser})
        PageFooter.HeightF = 17.29163F
        PageFooter.Name = "PageFooter"
        ' 
        ' txtCopyRight
        ' 
        txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
        txtCopyRight.Font = New Font("Tahoma", 8F)
        txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        txtCopyRight.Name = "txtCopyRight"
        txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        txtCopyRight.SizeF = New SizeF(322.9996F, 17.29163F)
        txtCopyRight.StylePriority.UseBorders = False
        txtCopyRight.StylePriority.UseFont = False
        txtCopyRight.Text = "txtCopyRight"
        ' 
        ' XrPageInfo1
        ' 
        XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        XrPageInfo1.Font = New Font("Tahoma", 8F)
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(322.9995F, 0F)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrPageInfo1.SizeF = New SizeF(99.99997F, 17.29158F)
        XrPageInfo1.StylePriority.UseBorders = False
        XrPageInfo1.StylePriority.UseFont = False
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' txtUser
        ' 
        txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        txtUser.Font = New Font("Tahoma", 8F)
        txtUser.LocationFloat = New DevExpress.Utils.PointFloat(422.9995F, 0F)
        txtUser.Name = "txtUser"
        txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        txtUser.SizeF = New SizeF(324.0004F, 17.29156F)
        txtUser.StylePriority.UseBorders = False
        txtUser.StylePriority.UseFont = False
        txtUser.StylePriority.UseTextAlignment = False
        txtUser.Text = "txtUser"
        txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ' 
        ' GroupHeader1
        ' 
        GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {txtTitle})
        GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        GroupHeader1.HeightF = 18.7415F
        GroupHeader1.Name = "GroupHeader1"
        ' 
        ' txtTitle
        ' 
        txtTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtTitle.Font = New Font("Tahoma", 12F)
        txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        txtTitle.Name = "txtTitle"
        txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        txtTitle.SizeF = New SizeF(744.9999F, 18.7415F)
        txtTitle.StylePriority.UseBorders = False
        txtTitle.StylePriority.UseFont = False
        txtTitle.StylePriority.UseTextAlignment = False
        txtTitle.Text = "OBRAZAC PISMENOG OBRAČUNA PLATE"
        txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        txtTitle.WordWrap = False
        ' 
        ' PlateDataSet1
        ' 
        PlateDataSet1.DataSetName = "PlateDataSet"
        PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' 
        ' GroupFooter1
        ' 
        GroupFooter1.HeightF = 0F
        GroupFooter1.Name = "GroupFooter1"
        GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
        ' 
        ' XrLabel8
        ' 
        XrLabel8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        XrLabel8.CanGrow = False
        XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ADRESA]")})
        XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(564.7923F, 51.58332F)
        XrLabel8.Multiline = True
        XrLabel8.Name = "XrLabel8"
        XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel8.SizeF = New SizeF(180.2083F, 16F)
        XrLabel8.StylePriority.UseBorders = False
        XrLabel8.Text = "---"
        ' 
        ' XrLabel9
        ' 
        XrLabel9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        XrLabel9.CanGrow = False
        XrLabel9.Font = New Font("Tahoma", 8.25F)
        XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(402.2094F, 51.58332F)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel9.SizeF = New SizeF(162.5829F, 16F)
        XrLabel9.StylePriority.UseBorders = False
        XrLabel9.StylePriority.UseFont = False
        XrLabel9.Text = "3. Adresa stanovanja"
        ' 
        ' XrLabel10
        ' 
        XrLabel10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        XrLabel10.CanGrow = False
        XrLabel10.Font = New Font("Tahoma", 8.25F)
        XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(402.2094F, 35.58332F)
        XrLabel10.Name = "XrLabel10"
        XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel10.SizeF = New SizeF(162.5829F, 16F)
        XrLabel10.StylePriority.UseBorders = False
        XrLabel10.StylePriority.UseFont = False
        XrLabel10.Text = "2. JMBG"
        ' 
        ' XrLabel11
        ' 
        XrLabel11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        XrLabel11.CanGrow = False
        XrLabel11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[JMBG]")})
        XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(564.7923F, 35.58332F)
        XrLabel11.Multiline = True
        XrLabel11.Name = "XrLabel11"
        XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel11.SizeF = New SizeF(180.2083F, 16F)
        XrLabel11.StylePriority.UseBorders = False
        ' 
        ' PLPojedninacniRS
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {TopMargin, BottomMargin, Detail, PageFooter, GroupHeader1, GroupFooter1})
        ComponentStorage.AddRange(New System.ComponentModel.IComponent() {PlateDataSet1})
        DataMember = "PlatnaLista"
        DataSource = PlateDataSet1
        Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(238))
        Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        PageHeight = 1169
        PageWidth = 827
        PaperKind = System.Drawing.Printing.PaperKind.A4
        Version = "20.2"
        CType(PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
