' The pieces of InitializeComponent that ALPutniInoReport's designer calls after laying out XrLabel121-
' XrLabel153: the other fields get their names (their place and text are in no piece and no sibling
' report, so they stay empty), then the margins, the data set and the report's page settings.
Partial Class ALPutniInoReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.XrLabel120.Dpi = 254.0!
        Me.XrLabel120.Name = "XrLabel120"
        Me.XrLabel119.Dpi = 254.0!
        Me.XrLabel119.Name = "XrLabel119"
        Me.XrLabel118.Dpi = 254.0!
        Me.XrLabel118.Name = "XrLabel118"
        Me.XrLabel117.Dpi = 254.0!
        Me.XrLabel117.Name = "XrLabel117"
        Me.XrLabel116.Dpi = 254.0!
        Me.XrLabel116.Name = "XrLabel116"
        Me.XrLabel115.Dpi = 254.0!
        Me.XrLabel115.Name = "XrLabel115"
        Me.XrLabel114.Dpi = 254.0!
        Me.XrLabel114.Name = "XrLabel114"
        Me.XrLabel113.Dpi = 254.0!
        Me.XrLabel113.Name = "XrLabel113"
        Me.XrLabel112.Dpi = 254.0!
        Me.XrLabel112.Name = "XrLabel112"
        Me.XrLabel111.Dpi = 254.0!
        Me.XrLabel111.Name = "XrLabel111"
        Me.XrLabel110.Dpi = 254.0!
        Me.XrLabel110.Name = "XrLabel110"
        Me.XrLabel109.Dpi = 254.0!
        Me.XrLabel109.Name = "XrLabel109"
        Me.XrLabel108.Dpi = 254.0!
        Me.XrLabel108.Name = "XrLabel108"
        Me.XrLabel107.Dpi = 254.0!
        Me.XrLabel107.Name = "XrLabel107"
        Me.XrLabel106.Dpi = 254.0!
        Me.XrLabel106.Name = "XrLabel106"
        Me.XrLabel105.Dpi = 254.0!
        Me.XrLabel105.Name = "XrLabel105"
        Me.XrLabel104.Dpi = 254.0!
        Me.XrLabel104.Name = "XrLabel104"
        Me.XrLabel103.Dpi = 254.0!
        Me.XrLabel103.Name = "XrLabel103"
        Me.XrLabel102.Dpi = 254.0!
        Me.XrLabel102.Name = "XrLabel102"
        Me.XrLabel101.Dpi = 254.0!
        Me.XrLabel101.Name = "XrLabel101"
        Me.XrLabel100.Dpi = 254.0!
        Me.XrLabel100.Name = "XrLabel100"
        Me.XrLabel99.Dpi = 254.0!
        Me.XrLabel99.Name = "XrLabel99"
        Me.XrLabel98.Dpi = 254.0!
        Me.XrLabel98.Name = "XrLabel98"
        Me.XrLabel97.Dpi = 254.0!
        Me.XrLabel97.Name = "XrLabel97"
        Me.XrLabel96.Dpi = 254.0!
        Me.XrLabel96.Name = "XrLabel96"
        Me.XrLabel95.Dpi = 254.0!
        Me.XrLabel95.Name = "XrLabel95"
        Me.XrLabel94.Dpi = 254.0!
        Me.XrLabel94.Name = "XrLabel94"
        Me.XrLabel93.Dpi = 254.0!
        Me.XrLabel93.Name = "XrLabel93"
        Me.XrLabel92.Dpi = 254.0!
        Me.XrLabel92.Name = "XrLabel92"
        Me.XrLabel91.Dpi = 254.0!
        Me.XrLabel91.Name = "XrLabel91"
        Me.XrLabel90.Dpi = 254.0!
        Me.XrLabel90.Name = "XrLabel90"
        Me.XrLabel89.Dpi = 254.0!
        Me.XrLabel89.Name = "XrLabel89"
        Me.XrLabel88.Dpi = 254.0!
        Me.XrLabel88.Name = "XrLabel88"
        Me.XrLabel87.Dpi = 254.0!
        Me.XrLabel87.Name = "XrLabel87"
        Me.XrLabel86.Dpi = 254.0!
        Me.XrLabel86.Name = "XrLabel86"
        Me.XrLabel85.Dpi = 254.0!
        Me.XrLabel85.Name = "XrLabel85"
        Me.XrLabel84.Dpi = 254.0!
        Me.XrLabel84.Name = "XrLabel84"
        Me.XrLabel83.Dpi = 254.0!
        Me.XrLabel83.Name = "XrLabel83"
        Me.XrLabel82.Dpi = 254.0!
        Me.XrLabel82.Name = "XrLabel82"
        Me.XrLabel81.Dpi = 254.0!
        Me.XrLabel81.Name = "XrLabel81"
        Me.XrLabel80.Dpi = 254.0!
        Me.XrLabel80.Name = "XrLabel80"
        Me.XrLabel42.Dpi = 254.0!
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel78.Dpi = 254.0!
        Me.XrLabel78.Name = "XrLabel78"
        Me.XrLabel76.Dpi = 254.0!
        Me.XrLabel76.Name = "XrLabel76"
        Me.XrLabel77.Dpi = 254.0!
        Me.XrLabel77.Name = "XrLabel77"
        Me.XrLabel74.Dpi = 254.0!
        Me.XrLabel74.Name = "XrLabel74"
        Me.XrLabel75.Dpi = 254.0!
        Me.XrLabel75.Name = "XrLabel75"
        Me.XrLabel73.Dpi = 254.0!
        Me.XrLabel73.Name = "XrLabel73"
        Me.XrLabel72.Dpi = 254.0!
        Me.XrLabel72.Name = "XrLabel72"
        Me.XrLabel71.Dpi = 254.0!
        Me.XrLabel71.Name = "XrLabel71"
        Me.XrLabel68.Dpi = 254.0!
        Me.XrLabel68.Name = "XrLabel68"
        Me.XrLabel69.Dpi = 254.0!
        Me.XrLabel69.Name = "XrLabel69"
        Me.XrLabel70.Dpi = 254.0!
        Me.XrLabel70.Name = "XrLabel70"
        Me.XrLabel67.Dpi = 254.0!
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel64.Dpi = 254.0!
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel65.Dpi = 254.0!
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel66.Dpi = 254.0!
        Me.XrLabel66.Name = "XrLabel66"
        Me.XrLabel62.Dpi = 254.0!
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel63.Dpi = 254.0!
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel61.Dpi = 254.0!
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel59.Dpi = 254.0!
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel60.Dpi = 254.0!
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel58.Dpi = 254.0!
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel57.Dpi = 254.0!
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel56.Dpi = 254.0!
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel55.Dpi = 254.0!
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel54.Dpi = 254.0!
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel53.Dpi = 254.0!
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel52.Dpi = 254.0!
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel51.Dpi = 254.0!
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel50.Dpi = 254.0!
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel49.Dpi = 254.0!
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel48.Dpi = 254.0!
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel47.Dpi = 254.0!
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel46.Dpi = 254.0!
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel45.Dpi = 254.0!
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel44.Dpi = 254.0!
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel43.Dpi = 254.0!
        Me.XrLabel43.Name = "XrLabel43"
        Me.xrlbl42.Dpi = 254.0!
        Me.xrlbl42.Name = "xrlbl42"
        Me.XrLabel41.Dpi = 254.0!
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel40.Dpi = 254.0!
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel39.Dpi = 254.0!
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel38.Dpi = 254.0!
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel37.Dpi = 254.0!
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel36.Dpi = 254.0!
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel35.Dpi = 254.0!
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel34.Dpi = 254.0!
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Name = "XrLabel1"
        Me.xrlbl32.Dpi = 254.0!
        Me.xrlbl32.Name = "xrlbl32"
        Me.XrLabel31.Dpi = 254.0!
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel30.Dpi = 254.0!
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel29.Dpi = 254.0!
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel28.Dpi = 254.0!
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel26.Dpi = 254.0!
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel17.Dpi = 254.0!
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Name = "XrLabel18"
        Me.xrlbl15.Dpi = 254.0!
        Me.xrlbl15.Name = "xrlbl15"
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Name = "XrLabel5"
        Me.txtMojaFirmaGrad.Dpi = 254.0!
        Me.txtMojaFirmaGrad.Name = "txtMojaFirmaGrad"
        Me.txtMojaFirmaDrzava.Dpi = 254.0!
        Me.txtMojaFirmaDrzava.Name = "txtMojaFirmaDrzava"
        Me.txtMojaFirma.Dpi = 254.0!
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirmaAdresa.Dpi = 254.0!
        Me.txtMojaFirmaAdresa.Name = "txtMojaFirmaAdresa"
        Me.xrlbl1.Dpi = 254.0!
        Me.xrlbl1.Name = "xrlbl1"
        Me.xrlbl12.Dpi = 254.0!
        Me.xrlbl12.Name = "xrlbl12"
        Me.xrlbl11.Dpi = 254.0!
        Me.xrlbl11.Name = "xrlbl11"
        Me.xrlbl79.Dpi = 254.0!
        Me.xrlbl79.Name = "xrlbl79"
        Me.XrLabel79.Dpi = 254.0!
        Me.XrLabel79.Name = "XrLabel79"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 41.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 41.0!
        Me.BottomMargin.Name = "BottomMargin"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'PIzvjestaji1
        '
        Me.PIzvjestaji1.DataSetName = "PIzvjestaji"
        Me.PIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ALPutniInoReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataSource = Me.PIzvjestaji1
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(89, 89, 41, 41)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 31.75!
        Me.Version = "15.2"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        CType(Me.PIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
