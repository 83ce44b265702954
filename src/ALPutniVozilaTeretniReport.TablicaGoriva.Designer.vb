Imports DevExpress.XtraReports.UI

Partial Class ALPutniVozilaTeretniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'XrTableCell373
        '
        Me.XrTableCell373.Dpi = 254.0!
        Me.XrTableCell373.Name = "XrTableCell373"
        Me.XrTableCell373.Text = " "
        Me.XrTableCell373.Weight = 0.22989633003343213R
        '
        'XrTableCell374
        '
        Me.XrTableCell374.Dpi = 254.0!
        Me.XrTableCell374.Name = "XrTableCell374"
        Me.XrTableCell374.Text = " "
        Me.XrTableCell374.Weight = 0.5022010657039164R
        '
        'XrTableCell375
        '
        Me.XrTableCell375.Dpi = 254.0!
        Me.XrTableCell375.Name = "XrTableCell375"
        Me.XrTableCell375.Text = " "
        Me.XrTableCell375.Weight = 0.07364435136428193R
        '
        'XrTableCell376
        '
        Me.XrTableCell376.Dpi = 254.0!
        Me.XrTableCell376.Name = "XrTableCell376"
        Me.XrTableCell376.Text = " "
        Me.XrTableCell376.Weight = 0.07364455571036439R
        '
        'XrTableCell377
        '
        Me.XrTableCell377.Dpi = 254.0!
        Me.XrTableCell377.Name = "XrTableCell377"
        Me.XrTableCell377.Text = " "
        Me.XrTableCell377.Weight = 0.13950025760572396R
        '
        'XrTableCell378
        '
        Me.XrTableCell378.Dpi = 254.0!
        Me.XrTableCell378.Name = "XrTableCell378"
        Me.XrTableCell378.Text = " "
        Me.XrTableCell378.Weight = 0.13950025760572396R
        '
        'XrTableCell379
        '
        Me.XrTableCell379.Dpi = 254.0!
        Me.XrTableCell379.Name = "XrTableCell379"
        Me.XrTableCell379.Text = " "
        Me.XrTableCell379.Weight = 0.1395005385815874R
        '
        'XrTableCell380
        '
        Me.XrTableCell380.Dpi = 254.0!
        Me.XrTableCell380.Name = "XrTableCell380"
        Me.XrTableCell380.Text = " "
        Me.XrTableCell380.Weight = 0.13950012452979335R
        '
        'XrTableCell381
        '
        Me.XrTableCell381.Dpi = 254.0!
        Me.XrTableCell381.Name = "XrTableCell381"
        Me.XrTableCell381.Text = " "
        Me.XrTableCell381.Weight = 0.13950009047211293R
        '
        'XrTableCell382
        '
        Me.XrTableCell382.Dpi = 254.0!
        Me.XrTableCell382.Name = "XrTableCell382"
        Me.XrTableCell382.Text = " "
        Me.XrTableCell382.Weight = 0.13950066945267994R
        '
        'XrTableCell383
        '
        Me.XrTableCell383.Dpi = 254.0!
        Me.XrTableCell383.Name = "XrTableCell383"
        Me.XrTableCell383.Text = " "
        Me.XrTableCell383.Weight = 0.13950012363652184R
        '
        'XrTableCell384
        '
        Me.XrTableCell384.Dpi = 254.0!
        Me.XrTableCell384.Name = "XrTableCell384"
        Me.XrTableCell384.Text = " "
        Me.XrTableCell384.Weight = 0.13950053188205105R
        '
        'XrTableCell385
        '
        Me.XrTableCell385.Dpi = 254.0!
        Me.XrTableCell385.Name = "XrTableCell385"
        Me.XrTableCell385.Text = " "
        Me.XrTableCell385.Weight = 0.1394997144977211R
        '
        'XrTableCell386
        '
        Me.XrTableCell386.Dpi = 254.0!
        Me.XrTableCell386.Name = "XrTableCell386"
        Me.XrTableCell386.Text = " "
        Me.XrTableCell386.Weight = 0.13950053600679657R
        '
        'XrTableCell387
        '
        Me.XrTableCell387.Dpi = 254.0!
        Me.XrTableCell387.Name = "XrTableCell387"
        Me.XrTableCell387.Text = " "
        Me.XrTableCell387.Weight = 0.13801997740897637R
        '
        'XrTableCell388
        '
        Me.XrTableCell388.Dpi = 254.0!
        Me.XrTableCell388.Name = "XrTableCell388"
        Me.XrTableCell388.Text = " "
        Me.XrTableCell388.Weight = 0.13801997740897637R
        '
        'XrTableCell389
        '
        Me.XrTableCell389.Dpi = 254.0!
        Me.XrTableCell389.Name = "XrTableCell389"
        Me.XrTableCell389.Text = " "
        Me.XrTableCell389.Weight = 0.140073388071354R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell396, Me.XrTableCell397, Me.XrTableCell398, Me.XrTableCell399, Me.XrTableCell400, Me.XrTableCell401, Me.XrTableCell402, Me.XrTableCell403, Me.XrTableCell404, Me.XrTableCell405, Me.XrTableCell406, Me.XrTableCell407, Me.XrTableCell408})
        Me.XrTableRow32.Dpi = 254.0!
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Weight = 0.2609341944991562R
        '
        'XrTableCell396
        '
        Me.XrTableCell396.Dpi = 254.0!
        Me.XrTableCell396.Name = "XrTableCell396"
        Me.XrTableCell396.Text = " "
        Me.XrTableCell396.Weight = 1.3603832372585924R
        '
        'XrTableCell397
        '
        Me.XrTableCell397.Dpi = 254.0!
        Me.XrTableCell397.Name = "XrTableCell397"
        Me.XrTableCell397.Text = " "
        Me.XrTableCell397.Weight = 0.13950025760572396R
        '
        'XrTableCell398
        '
        Me.XrTableCell398.Dpi = 254.0!
        Me.XrTableCell398.Name = "XrTableCell398"
        Me.XrTableCell398.Text = " "
        Me.XrTableCell398.Weight = 0.1395005385815874R
        '
        'XrTableCell399
        '
        Me.XrTableCell399.Dpi = 254.0!
        Me.XrTableCell399.Name = "XrTableCell399"
        Me.XrTableCell399.Text = " "
        Me.XrTableCell399.Weight = 0.13950012452979335R
        '
        'XrTableCell400
        '
        Me.XrTableCell400.Dpi = 254.0!
        Me.XrTableCell400.Name = "XrTableCell400"
        Me.XrTableCell400.Text = " "
        Me.XrTableCell400.Weight = 0.13950009047211293R
        '
        'XrTableCell401
        '
        Me.XrTableCell401.Dpi = 254.0!
        Me.XrTableCell401.Name = "XrTableCell401"
        Me.XrTableCell401.Text = " "
        Me.XrTableCell401.Weight = 0.13950066945267994R
        '
        'XrTableCell402
        '
        Me.XrTableCell402.Dpi = 254.0!
        Me.XrTableCell402.Name = "XrTableCell402"
        Me.XrTableCell402.Text = " "
        Me.XrTableCell402.Weight = 0.13950012363652184R
        '
        'XrTableCell403
        '
        Me.XrTableCell403.Dpi = 254.0!
        Me.XrTableCell403.Name = "XrTableCell403"
        Me.XrTableCell403.Text = " "
        Me.XrTableCell403.Weight = 0.13950053188205105R
        '
        'XrTableCell404
        '
        Me.XrTableCell404.Dpi = 254.0!
        Me.XrTableCell404.Name = "XrTableCell404"
        Me.XrTableCell404.Text = " "
        Me.XrTableCell404.Weight = 0.1394997144977211R
        '
        'XrTableCell405
        '
        Me.XrTableCell405.Dpi = 254.0!
        Me.XrTableCell405.Name = "XrTableCell405"
        Me.XrTableCell405.Text = " "
        Me.XrTableCell405.Weight = 0.13950053600679657R
        '
        'XrTableCell406
        '
        Me.XrTableCell406.Dpi = 254.0!
        Me.XrTableCell406.Name = "XrTableCell406"
        Me.XrTableCell406.Text = " "
        Me.XrTableCell406.Weight = 0.13801997740897637R
        '
        'XrTableCell407
        '
        Me.XrTableCell407.Dpi = 254.0!
        Me.XrTableCell407.Name = "XrTableCell407"
        Me.XrTableCell407.Text = " "
        Me.XrTableCell407.Weight = 0.13801997740897637R
        '
        'XrTableCell408
        '
        Me.XrTableCell408.Dpi = 254.0!
        Me.XrTableCell408.Name = "XrTableCell408"
        Me.XrTableCell408.Text = " "
        Me.XrTableCell408.Weight = 0.140073388071354R
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell415, Me.XrTableCell416, Me.XrTableCell417, Me.XrTableCell418, Me.XrTableCell421, Me.XrTableCell424, Me.XrTableCell427})
        Me.XrTableRow33.Dpi = 254.0!
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Weight = 0.2609341944991562R
        '
        'XrTableCell415
        '
        Me.XrTableCell415.Dpi = 254.0!
        Me.XrTableCell415.Name = "XrTableCell415"
        Me.XrTableCell415.Text = " "
        Me.XrTableCell415.Weight = 1.3603832372585927R
        '
        'XrTableCell416
        '
        Me.XrTableCell416.Dpi = 254.0!
        Me.XrTableCell416.Name = "XrTableCell416"
        Me.XrTableCell416.Text = " "
        Me.XrTableCell416.Weight = 0.13950025760572396R
        '
        'XrTableCell417
        '
        Me.XrTableCell417.Dpi = 254.0!
        Me.XrTableCell417.Name = "XrTableCell417"
        Me.XrTableCell417.Text = " "
        Me.XrTableCell417.Weight = 0.1395005385815874R
        '
        'XrTableCell418
        '
        Me.XrTableCell418.Dpi = 254.0!
        Me.XrTableCell418.Name = "XrTableCell418"
        Me.XrTableCell418.Text = " "
        Me.XrTableCell418.Weight = 0.13950012452979335R
        '
        'XrTableCell421
        '
        Me.XrTableCell421.Dpi = 254.0!
        Me.XrTableCell421.Name = "XrTableCell421"
        Me.XrTableCell421.Text = " "
        Me.XrTableCell421.Weight = 0.41850088356131476R
        '
        'XrTableCell424
        '
        Me.XrTableCell424.Dpi = 254.0!
        Me.XrTableCell424.Name = "XrTableCell424"
        Me.XrTableCell424.Text = " "
        Me.XrTableCell424.Weight = 0.41850078238656874R
        '
        'XrTableCell427
        '
        Me.XrTableCell427.Dpi = 254.0!
        Me.XrTableCell427.Name = "XrTableCell427"
        Me.XrTableCell427.Text = " "
        Me.XrTableCell427.Weight = 0.41611334288930674R
        '
        'XrLine8
        '
        Me.XrLine8.Dpi = 254.0!
        Me.XrLine8.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine8.LineWidth = 3.0!
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(1320.0!, 2.999978!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(5.0!, 1890.0!)
        '
        'XrLine9
        '
        Me.XrLine9.Dpi = 254.0!
        Me.XrLine9.LineWidth = 3.0!
        Me.XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(0.9999592!, 1890.0!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(1323.0!, 5.0!)
        '
        'XrLine6
        '
        Me.XrLine6.Dpi = 254.0!
        Me.XrLine6.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine6.LineWidth = 3.0!
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.0!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(5.0!, 1890.0!)
        '
        'XrLine7
        '
        Me.XrLine7.Dpi = 254.0!
        Me.XrLine7.LineWidth = 3.0!
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 1.0!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(1323.0!, 5.0!)
        '
        'XrLabel29
        '
        Me.XrLabel29.Angle = 90.0!
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.Dpi = 254.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(1240.0!, 10.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(40.0!, 639.4785!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel29.WordWrap = False
        '
        'XrLabel28
        '
        Me.XrLabel28.Angle = 90.0!
        Me.XrLabel28.CanGrow = False
        Me.XrLabel28.Dpi = 254.0!
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(1240.0!, 649.4785!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(40.0!, 165.4341!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "Evidentirao:"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel28.WordWrap = False
        '
        'XrLabel27
        '
        Me.XrLabel27.Angle = 90.0!
        Me.XrLabel27.CanGrow = False
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(1240.0!, 1719.566!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(40.0!, 165.4341!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "Napomena:"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel27.WordWrap = False
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.None), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 50.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow5, Me.XrTableRow4, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow8, Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow11})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1060.0!, 1800.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell19, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell16, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell15, Me.XrTableCell14, Me.XrTableCell10, Me.XrTableCell13, Me.XrTableCell17, Me.XrTableCell18})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Angle = 90.0!
        Me.XrTableCell7.Dpi = 254.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "Potpis i MP"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell7.Weight = 0.62200308775271056R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 254.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Weight = 0.62200305809329295R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 254.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Weight = 0.62200306522394097R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 254.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = " "
        Me.XrTableCell12.Weight = 0.62200307970487128R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 254.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = " "
        Me.XrTableCell16.Weight = 0.62200307970487128R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Angle = 90.0!
        Me.XrTableCell8.Dpi = 254.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = " "
        Me.XrTableCell8.Weight = 0.62200307637639133R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Angle = 90.0!
        Me.XrTableCell9.Dpi = 254.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = " "
        Me.XrTableCell9.Weight = 0.62200307016717829R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 254.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = " "
        Me.XrTableCell15.Weight = 0.62200307016717794R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 254.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = " "
        Me.XrTableCell14.Weight = 0.62200306928014949R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = " "
        Me.XrTableCell10.Weight = 0.62200306852226642R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 254.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = " "
        Me.XrTableCell13.Weight = 0.62200308284388801R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 254.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = " "
        Me.XrTableCell17.Weight = 0.62200307606201851R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 254.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = " "
        Me.XrTableCell18.Weight = 0.77750378406322122R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38, Me.XrTableCell39, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43, Me.XrTableCell44, Me.XrTableCell45})
        Me.XrTableRow5.Dpi = 254.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Angle = 90.0!
        Me.XrTableCell33.Dpi = 254.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        Me.XrTableCell33.Text = "Broj računa"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell33.Weight = 0.62200308775271056R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Dpi = 254.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = " "
        Me.XrTableCell34.Weight = 0.62200305809329295R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Dpi = 254.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Text = " "
        Me.XrTableCell35.Weight = 0.62200306522394097R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Dpi = 254.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = " "
        Me.XrTableCell36.Weight = 0.62200307970487128R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Dpi = 254.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Text = " "
        Me.XrTableCell37.Weight = 0.62200307970487128R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 254.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Text = " "
        Me.XrTableCell38.Weight = 0.62200307637639133R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Dpi = 254.0!
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Text = " "
        Me.XrTableCell39.Weight = 0.62200307016717829R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 254.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Text = " "
        Me.XrTableCell40.Weight = 0.62200307016717794R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 254.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Text = " "
        Me.XrTableCell41.Weight = 0.62200306928014949R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 254.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = " "
        Me.XrTableCell42.Weight = 0.62200306852226642R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Dpi = 254.0!
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Text = " "
        Me.XrTableCell43.Weight = 0.62200308284388801R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Dpi = 254.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Text = " "
        Me.XrTableCell44.Weight = 0.62200307606201851R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Dpi = 254.0!
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Text = " "
        Me.XrTableCell45.Weight = 0.77750378406322122R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32})
        Me.XrTableRow4.Dpi = 254.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Angle = 90.0!
        Me.XrTableCell20.Dpi = 254.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "Ostala maziva (l)"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell20.Weight = 0.62200308775271056R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = " "
        Me.XrTableCell21.Weight = 0.62200305809329295R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 254.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = " "
        Me.XrTableCell22.Weight = 0.62200306522394097R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 254.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = " "
        Me.XrTableCell23.Weight = 0.62200307970487128R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 254.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = " "
        Me.XrTableCell24.Weight = 0.62200307970487128R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 254.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = " "
        Me.XrTableCell25.Weight = 0.62200307637639133R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Dpi = 254.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = " "
        Me.XrTableCell26.Weight = 0.62200307016717829R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 254.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Text = " "
        Me.XrTableCell27.Weight = 0.62200307016717794R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 254.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = " "
        Me.XrTableCell28.Weight = 0.62200306928014949R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Dpi = 254.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Text = " "
        Me.XrTableCell29.Weight = 0.62200306852226642R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Dpi = 254.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Text = " "
        Me.XrTableCell30.Weight = 0.62200308284388801R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Dpi = 254.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Text = " "
        Me.XrTableCell31.Weight = 0.62200307606201851R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Dpi = 254.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Text = " "
        Me.XrTableCell32.Weight = 0.77750378406322122R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48, Me.XrTableCell49, Me.XrTableCell50, Me.XrTableCell51, Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell54, Me.XrTableCell55, Me.XrTableCell56, Me.XrTableCell57, Me.XrTableCell58})
        Me.XrTableRow6.Dpi = 254.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Angle = 90.0!
        Me.XrTableCell46.Dpi = 254.0!
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        Me.XrTableCell46.Text = "Motorno ulje (l)"
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell46.Weight = 0.62200308775271056R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Dpi = 254.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Text = " "
        Me.XrTableCell47.Weight = 0.62200305809329295R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Dpi = 254.0!
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Text = " "
        Me.XrTableCell48.Weight = 0.62200306522394097R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Dpi = 254.0!
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Text = " "
        Me.XrTableCell49.Weight = 0.62200307970487128R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Dpi = 254.0!
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Text = " "
        Me.XrTableCell50.Weight = 0.62200307970487128R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Dpi = 254.0!
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Text = " "
        Me.XrTableCell51.Weight = 0.62200307637639133R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Dpi = 254.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Text = " "
        Me.XrTableCell52.Weight = 0.62200307016717829R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Dpi = 254.0!
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Text = " "
        Me.XrTableCell53.Weight = 0.62200307016717794R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Dpi = 254.0!
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Text = " "
        Me.XrTableCell54.Weight = 0.62200306928014949R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Dpi = 254.0!
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Text = " "
        Me.XrTableCell55.Weight = 0.62200306852226642R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Dpi = 254.0!
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Text = " "
        Me.XrTableCell56.Weight = 0.62200308284388801R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Dpi = 254.0!
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Text = " "
        Me.XrTableCell57.Weight = 0.62200307606201851R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Dpi = 254.0!
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Text = " "
        Me.XrTableCell58.Weight = 0.77750378406322122R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell62, Me.XrTableCell63, Me.XrTableCell64, Me.XrTableCell65, Me.XrTableCell66, Me.XrTableCell67, Me.XrTableCell68, Me.XrTableCell69, Me.XrTableCell70, Me.XrTableCell71})
        Me.XrTableRow7.Dpi = 254.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Angle = 90.0!
        Me.XrTableCell59.Dpi = 254.0!
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 50, 50, 254.0!)
        Me.XrTableCell59.StylePriority.UsePadding = False
        Me.XrTableCell59.StylePriority.UseTextAlignment = False
        Me.XrTableCell59.Text = "Benzin (l)"
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell59.Weight = 0.62200308775271056R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Dpi = 254.0!
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Text = " "
        Me.XrTableCell60.Weight = 0.62200305809329295R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Dpi = 254.0!
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Text = " "
        Me.XrTableCell61.Weight = 0.62200306522394097R
        '
        'XrTableCell62
        '
        Me.XrTableCell62.Dpi = 254.0!
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.Text = " "
        Me.XrTableCell62.Weight = 0.62200307970487128R
        '
        'XrTableCell63
        '
        Me.XrTableCell63.Dpi = 254.0!
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.Text = " "
        Me.XrTableCell63.Weight = 0.62200307970487128R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.Dpi = 254.0!
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Text = " "
        Me.XrTableCell64.Weight = 0.62200307637639133R
        '
        'XrTableCell65
        '
        Me.XrTableCell65.Dpi = 254.0!
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.Text = " "
        Me.XrTableCell65.Weight = 0.62200307016717829R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Dpi = 254.0!
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Text = " "
        Me.XrTableCell66.Weight = 0.62200307016717794R
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Dpi = 254.0!
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Text = " "
        Me.XrTableCell67.Weight = 0.62200306928014949R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Dpi = 254.0!
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.Text = " "
        Me.XrTableCell68.Weight = 0.62200306852226642R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.Dpi = 254.0!
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.Text = " "
        Me.XrTableCell69.Weight = 0.62200308284388801R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.Dpi = 254.0!
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.Text = " "
        Me.XrTableCell70.Weight = 0.62200307606201851R
        '
        'XrTableCell71
        '
        Me.XrTableCell71.Dpi = 254.0!
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.Text = " "
        Me.XrTableCell71.Weight = 0.77750378406322122R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell72, Me.XrTableCell73, Me.XrTableCell74, Me.XrTableCell75, Me.XrTableCell76, Me.XrTableCell77, Me.XrTableCell78, Me.XrTableCell79, Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.XrTableCell83, Me.XrTableCell84})
        Me.XrTableRow8.Dpi = 254.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Angle = 90.0!
        Me.XrTableCell72.Dpi = 254.0!
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 21, 20, 254.0!)
        Me.XrTableCell72.StylePriority.UsePadding = False
        Me.XrTableCell72.StylePriority.UseTextAlignment = False
        Me.XrTableCell72.Text = "Plinsko ulje (l)"
        Me.XrTableCell72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell72.Weight = 0.62200308775271056R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.Dpi = 254.0!
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Text = " "
        Me.XrTableCell73.Weight = 0.62200305809329295R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.Dpi = 254.0!
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Text = " "
        Me.XrTableCell74.Weight = 0.62200306522394097R
        '
        'XrTableCell75
        '
        Me.XrTableCell75.Dpi = 254.0!
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Text = " "
        Me.XrTableCell75.Weight = 0.62200307970487128R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.Dpi = 254.0!
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.Text = " "
        Me.XrTableCell76.Weight = 0.62200307970487128R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.Dpi = 254.0!
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.Text = " "
        Me.XrTableCell77.Weight = 0.62200307637639133R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.Dpi = 254.0!
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.Text = " "
        Me.XrTableCell78.Weight = 0.62200307016717829R
        '
        'XrTableCell79
        '
        Me.XrTableCell79.Dpi = 254.0!
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Text = " "
        Me.XrTableCell79.Weight = 0.62200307016717794R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Dpi = 254.0!
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Text = " "
        Me.XrTableCell80.Weight = 0.62200306928014949R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Text = " "
        Me.XrTableCell81.Weight = 0.62200306852226642R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.Dpi = 254.0!
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Text = " "
        Me.XrTableCell82.Weight = 0.62200308284388801R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.Dpi = 254.0!
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Text = " "
        Me.XrTableCell83.Weight = 0.62200307606201851R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.Dpi = 254.0!
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Text = " "
        Me.XrTableCell84.Weight = 0.77750378406322122R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell85, Me.XrTableCell86, Me.XrTableCell87, Me.XrTableCell88, Me.XrTableCell89, Me.XrTableCell90, Me.XrTableCell91, Me.XrTableCell92, Me.XrTableCell93, Me.XrTableCell94, Me.XrTableCell95, Me.XrTableCell96, Me.XrTableCell97})
        Me.XrTableRow9.Dpi = 254.0!
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell85
        '
        Me.XrTableCell85.Angle = 90.0!
        Me.XrTableCell85.Dpi = 254.0!
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.StylePriority.UseTextAlignment = False
        Me.XrTableCell85.Text = "Stanje km"
        Me.XrTableCell85.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell85.Weight = 0.62200308775271056R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.Text = " "
        Me.XrTableCell86.Weight = 0.62200305809329295R
        '
        'XrTableCell87
        '
        Me.XrTableCell87.Dpi = 254.0!
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.Text = " "
        Me.XrTableCell87.Weight = 0.62200306522394097R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.Dpi = 254.0!
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.Text = " "
        Me.XrTableCell88.Weight = 0.62200307970487128R
        '
        'XrTableCell89
        '
        Me.XrTableCell89.Dpi = 254.0!
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.Text = " "
        Me.XrTableCell89.Weight = 0.62200307970487128R
        '
        'XrTableCell90
        '
        Me.XrTableCell90.Dpi = 254.0!
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.Text = " "
        Me.XrTableCell90.Weight = 0.62200307637639133R
        '
        'XrTableCell91
        '
        Me.XrTableCell91.Dpi = 254.0!
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.Text = " "
        Me.XrTableCell91.Weight = 0.62200307016717829R
        '
        'XrTableCell92
        '
        Me.XrTableCell92.Dpi = 254.0!
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.Text = " "
        Me.XrTableCell92.Weight = 0.62200307016717794R
        '
        'XrTableCell93
        '
        Me.XrTableCell93.Dpi = 254.0!
        Me.XrTableCell93.Name = "XrTableCell93"
        Me.XrTableCell93.Text = " "
        Me.XrTableCell93.Weight = 0.62200306928014949R
        '
        'XrTableCell94
        '
        Me.XrTableCell94.Dpi = 254.0!
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.Text = " "
        Me.XrTableCell94.Weight = 0.62200306852226642R
        '
        'XrTableCell95
        '
        Me.XrTableCell95.Dpi = 254.0!
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.Text = " "
        Me.XrTableCell95.Weight = 0.62200308284388801R
        '
        'XrTableCell96
        '
        Me.XrTableCell96.Dpi = 254.0!
        Me.XrTableCell96.Name = "XrTableCell96"
        Me.XrTableCell96.Text = " "
        Me.XrTableCell96.Weight = 0.62200307606201851R
        '
        'XrTableCell97
        '
        Me.XrTableCell97.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell97.Dpi = 254.0!
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.StylePriority.UseBorders = False
        Me.XrTableCell97.Text = " "
        Me.XrTableCell97.Weight = 0.77750378406322122R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell98, Me.XrTableCell99, Me.XrTableCell100, Me.XrTableCell101, Me.XrTableCell102, Me.XrTableCell103, Me.XrTableCell104, Me.XrTableCell105, Me.XrTableCell106, Me.XrTableCell107, Me.XrTableCell108, Me.XrTableCell109, Me.XrTableCell110})
        Me.XrTableRow10.Dpi = 254.0!
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.1R
        '
        'XrTableCell98
        '
        Me.XrTableCell98.Angle = 90.0!
        Me.XrTableCell98.Dpi = 254.0!
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.StylePriority.UseTextAlignment = False
        Me.XrTableCell98.Text = "Mjesto sipanja goriva i maziva"
        Me.XrTableCell98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell98.Weight = 0.62200308775271056R
        '
        'XrTableCell99
        '
        Me.XrTableCell99.Dpi = 254.0!
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Text = " "
        Me.XrTableCell99.Weight = 0.62200305809329295R
        '
        'XrTableCell100
        '
        Me.XrTableCell100.Dpi = 254.0!
        Me.XrTableCell100.Name = "XrTableCell100"
        Me.XrTableCell100.Text = " "
        Me.XrTableCell100.Weight = 0.62200306522394097R
        '
        'XrTableCell101
        '
        Me.XrTableCell101.Dpi = 254.0!
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Text = " "
        Me.XrTableCell101.Weight = 0.62200307970487128R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.Dpi = 254.0!
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Text = " "
        Me.XrTableCell102.Weight = 0.62200307970487128R
        '
        'XrTableCell103
        '
        Me.XrTableCell103.Dpi = 254.0!
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.Text = " "
        Me.XrTableCell103.Weight = 0.62200307637639133R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.Dpi = 254.0!
    End Sub
End Class
