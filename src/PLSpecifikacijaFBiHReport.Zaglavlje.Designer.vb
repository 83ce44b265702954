Partial Class PLSpecifikacijaFBiHReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        CType(Me.lblDIO1, DevExpress.XtraReports.UI.XRControl).Name = "lblDIO1"
        CType(Me.lblDIO1, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        CType(Me.lblDIO1, DevExpress.XtraReports.UI.XRControl).SizeF = New System.Drawing.SizeF(742.9998!, 22.0!)
        CType(Me.lblDIO1, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorderWidth = False
        CType(Me.lblDIO1, DevExpress.XtraReports.UI.XRControl).StylePriority.UseFont = False
        CType(Me.lblDIO1, DevExpress.XtraReports.UI.XRControl).StylePriority.UseTextAlignment = False
        CType(Me.lblDIO1, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Dio 1 - Podaci o poslodavcu/isplatiocu i plaćama"
        CType(Me.lblDIO1, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).Borders = DevExpress.XtraPrinting.BorderSide.None
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).BorderWidth = 1.0!
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).Font = New System.Drawing.Font("Tahoma", 7.0!)
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 27.86117!)
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).Name = "XrLabel7"
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).SizeF = New System.Drawing.SizeF(54.59719!, 32.99995!)
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorders = False
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorderWidth = False
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).StylePriority.UseFont = False
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).StylePriority.UsePadding = False
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).StylePriority.UseTextAlignment = False
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "1) Naziv"
        CType(Me.XrLabel7, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).Borders = DevExpress.XtraPrinting.BorderSide.Right
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).BorderWidth = 1.0!
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 27.86109!)
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).Name = "lblFirma"
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).SizeF = New System.Drawing.SizeF(303.125!, 32.99997!)
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorders = False
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorderWidth = False
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).StylePriority.UseFont = False
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).StylePriority.UseTextAlignment = False
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Primjer d.o.o. Sarajevo"
        CType(Me.lblFirma, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).Borders = DevExpress.XtraPrinting.BorderSide.None
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).BorderWidth = 1.0!
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).Font = New System.Drawing.Font("Tahoma", 7.0!)
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).LocationFloat = New DevExpress.Utils.PointFloat(359.7222!, 27.86109!)
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).Name = "XrLabel9"
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).SizeF = New System.Drawing.SizeF(56.59723!, 32.99995!)
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorders = False
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorderWidth = False
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).StylePriority.UseFont = False
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).StylePriority.UsePadding = False
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).StylePriority.UseTextAlignment = False
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "2) JIB/JMB"
        CType(Me.XrLabel9, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        CType(Me.TopMargin, DevExpress.XtraReports.UI.Band).HeightF = 50.0!
        CType(Me.TopMargin, DevExpress.XtraReports.UI.XRControl).Name = "TopMargin"
        CType(Me.TopMargin, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        CType(Me.TopMargin, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        CType(Me.BottomMargin, DevExpress.XtraReports.UI.Band).HeightF = 40.0!
        CType(Me.BottomMargin, DevExpress.XtraReports.UI.XRControl).Name = "BottomMargin"
        CType(Me.BottomMargin, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        CType(Me.BottomMargin, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.PlateDataSet1.DataSetName = "PlateDataSet"
        Me.PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        CType(Me.PageHeader, DevExpress.XtraReports.UI.XRControl).Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.lblPodNaslov, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        CType(Me.PageHeader, DevExpress.XtraReports.UI.Band).HeightF = 100.0!
        CType(Me.PageHeader, DevExpress.XtraReports.UI.XRControl).Name = "PageHeader"
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).BorderWidth = 2.0!
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).LocationFloat = New DevExpress.Utils.PointFloat(594.4583!, 0.0!)
        Me.XrLabel5.Multiline = True
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).Name = "XrLabel5"
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).SizeF = New System.Drawing.SizeF(152.5417!, 100.0!)
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorders = False
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorderWidth = False
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).StylePriority.UseTextAlignment = False
        CType(Me.XrLabel5, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).BorderWidth = 2.0!
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 67.00001!)
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).Name = "lblPodNaslov"
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).SizeF = New System.Drawing.SizeF(445.4999!, 32.99999!)
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorders = False
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorderWidth = False
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).StylePriority.UseFont = False
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).StylePriority.UseTextAlignment = False
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "zaposlenika u radnom odnosu kod pravnih i fizičkih lica"
        CType(Me.lblPodNaslov, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        CType(Me.XrLabel3, DevExpress.XtraReports.UI.XRControl).Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CType(Me.XrLabel3, DevExpress.XtraReports.UI.XRControl).LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 23.00002!)
        CType(Me.XrLabel3, DevExpress.XtraReports.UI.XRControl).Name = "XrLabel3"
        CType(Me.XrLabel3, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        CType(Me.XrLabel3, DevExpress.XtraReports.UI.XRControl).SizeF = New System.Drawing.SizeF(445.5!, 44.00002!)
        CType(Me.XrLabel3, DevExpress.XtraReports.UI.XRControl).StylePriority.UseFont = False
        CType(Me.XrLabel3, DevExpress.XtraReports.UI.XRControl).StylePriority.UseTextAlignment = False
        CType(Me.XrLabel3, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Specifikacija uz isplatu plaća"
        CType(Me.XrLabel3, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).Borders = DevExpress.XtraPrinting.BorderSide.Top
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).BorderWidth = 2.0!
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 0.0!)
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).Name = "XrLabel2"
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).SizeF = New System.Drawing.SizeF(445.4999!, 23.0!)
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorders = False
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorderWidth = False
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).StylePriority.UseFont = False
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).StylePriority.UseTextAlignment = False
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Obrazac 2001"
        CType(Me.XrLabel2, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).BorderWidth = 2.0!
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Multiline = True
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).Name = "XrLabel1"
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).SizeF = New System.Drawing.SizeF(148.9583!, 100.0!)
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorders = False
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).StylePriority.UseBorderWidth = False
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).StylePriority.UseTextAlignment = False
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Bosna i Hercegovina" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FEDERACIJA BOSNE I HERCEGOVINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Federalno ministarstvo financija/finansija" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "POREZN" &
"A UPRAVA"
        CType(Me.XrLabel1, DevExpress.XtraReports.UI.XRControl).TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader})
        Me.DataMember = "SpecifikacijaFBiH"
        Me.DataSource = Me.PlateDataSet1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 50, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
