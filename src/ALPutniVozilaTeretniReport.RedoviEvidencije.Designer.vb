Partial Public Class ALPutniVozilaTeretniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        ' 
        ' XrTableCell365
        ' 
        Me.XrTableCell365.Dpi = 254.0!
        Me.XrTableCell365.Name = "XrTableCell365"
        Me.XrTableCell365.Text = " "
        Me.XrTableCell365.Weight = 0.13950053188205105R
        ' 
        ' XrTableCell366
        ' 
        Me.XrTableCell366.Dpi = 254.0!
        Me.XrTableCell366.Name = "XrTableCell366"
        Me.XrTableCell366.Text = " "
        Me.XrTableCell366.Weight = 0.1394997144977211R
        ' 
        ' XrTableCell367
        ' 
        Me.XrTableCell367.Dpi = 254.0!
        Me.XrTableCell367.Name = "XrTableCell367"
        Me.XrTableCell367.Text = " "
        Me.XrTableCell367.Weight = 0.13950053600679657R
        ' 
        ' XrTableCell368
        ' 
        Me.XrTableCell368.Dpi = 254.0!
        Me.XrTableCell368.Name = "XrTableCell368"
        Me.XrTableCell368.Text = " "
        Me.XrTableCell368.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell369
        ' 
        Me.XrTableCell369.Dpi = 254.0!
        Me.XrTableCell369.Name = "XrTableCell369"
        Me.XrTableCell369.Text = " "
        Me.XrTableCell369.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell370
        ' 
        Me.XrTableCell370.Dpi = 254.0!
        Me.XrTableCell370.Name = "XrTableCell370"
        Me.XrTableCell370.Text = " "
        Me.XrTableCell370.Weight = 0.140073388071354R
        ' 
        ' XrTableRow29
        ' 
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell333, Me.XrTableCell334, Me.XrTableCell335, Me.XrTableCell336, Me.XrTableCell337, Me.XrTableCell338, Me.XrTableCell339, Me.XrTableCell340, Me.XrTableCell341, Me.XrTableCell342, Me.XrTableCell343, Me.XrTableCell344, Me.XrTableCell345, Me.XrTableCell346, Me.XrTableCell347, Me.XrTableCell348, Me.XrTableCell349, Me.XrTableCell350, Me.XrTableCell351})
        Me.XrTableRow29.Dpi = 254.0!
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Weight = 0.2609341944991562R
        ' 
        ' XrTableCell333
        ' 
        Me.XrTableCell333.Dpi = 254.0!
        Me.XrTableCell333.Name = "XrTableCell333"
        Me.XrTableCell333.Text = " "
        Me.XrTableCell333.Weight = 0.11160029572092103R
        ' 
        ' XrTableCell334
        ' 
        Me.XrTableCell334.Dpi = 254.0!
        Me.XrTableCell334.Name = "XrTableCell334"
        Me.XrTableCell334.Text = " "
        Me.XrTableCell334.Weight = 0.2298963811199527R
        ' 
        ' XrTableCell335
        ' 
        Me.XrTableCell335.Dpi = 254.0!
        Me.XrTableCell335.Name = "XrTableCell335"
        Me.XrTableCell335.Text = " "
        Me.XrTableCell335.Weight = 0.22989633003343213R
        ' 
        ' XrTableCell336
        ' 
        Me.XrTableCell336.Dpi = 254.0!
        Me.XrTableCell336.Name = "XrTableCell336"
        Me.XrTableCell336.Text = " "
        Me.XrTableCell336.Weight = 0.5022010657039164R
        ' 
        ' XrTableCell337
        ' 
        Me.XrTableCell337.Dpi = 254.0!
        Me.XrTableCell337.Name = "XrTableCell337"
        Me.XrTableCell337.Text = " "
        Me.XrTableCell337.Weight = 0.07364435136428193R
        ' 
        ' XrTableCell338
        ' 
        Me.XrTableCell338.Dpi = 254.0!
        Me.XrTableCell338.Name = "XrTableCell338"
        Me.XrTableCell338.Text = " "
        Me.XrTableCell338.Weight = 0.07364455571036439R
        ' 
        ' XrTableCell339
        ' 
        Me.XrTableCell339.Dpi = 254.0!
        Me.XrTableCell339.Name = "XrTableCell339"
        Me.XrTableCell339.Text = " "
        Me.XrTableCell339.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell340
        ' 
        Me.XrTableCell340.Dpi = 254.0!
        Me.XrTableCell340.Name = "XrTableCell340"
        Me.XrTableCell340.Text = " "
        Me.XrTableCell340.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell341
        ' 
        Me.XrTableCell341.Dpi = 254.0!
        Me.XrTableCell341.Name = "XrTableCell341"
        Me.XrTableCell341.Text = " "
        Me.XrTableCell341.Weight = 0.1395005385815874R
        ' 
        ' XrTableCell342
        ' 
        Me.XrTableCell342.Dpi = 254.0!
        Me.XrTableCell342.Name = "XrTableCell342"
        Me.XrTableCell342.Text = " "
        Me.XrTableCell342.Weight = 0.13950012452979335R
        ' 
        ' XrTableCell343
        ' 
        Me.XrTableCell343.Dpi = 254.0!
        Me.XrTableCell343.Name = "XrTableCell343"
        Me.XrTableCell343.Text = " "
        Me.XrTableCell343.Weight = 0.13950009047211293R
        ' 
        ' XrTableCell344
        ' 
        Me.XrTableCell344.Dpi = 254.0!
        Me.XrTableCell344.Name = "XrTableCell344"
        Me.XrTableCell344.Text = " "
        Me.XrTableCell344.Weight = 0.13950066945267994R
        ' 
        ' XrTableCell345
        ' 
        Me.XrTableCell345.Dpi = 254.0!
        Me.XrTableCell345.Name = "XrTableCell345"
        Me.XrTableCell345.Text = " "
        Me.XrTableCell345.Weight = 0.13950012363652184R
        ' 
        ' XrTableCell346
        ' 
        Me.XrTableCell346.Dpi = 254.0!
        Me.XrTableCell346.Name = "XrTableCell346"
        Me.XrTableCell346.Text = " "
        Me.XrTableCell346.Weight = 0.13950053188205105R
        ' 
        ' XrTableCell347
        ' 
        Me.XrTableCell347.Dpi = 254.0!
        Me.XrTableCell347.Name = "XrTableCell347"
        Me.XrTableCell347.Text = " "
        Me.XrTableCell347.Weight = 0.1394997144977211R
        ' 
        ' XrTableCell348
        ' 
        Me.XrTableCell348.Dpi = 254.0!
        Me.XrTableCell348.Name = "XrTableCell348"
        Me.XrTableCell348.Text = " "
        Me.XrTableCell348.Weight = 0.13950053600679657R
        ' 
        ' XrTableCell349
        ' 
        Me.XrTableCell349.Dpi = 254.0!
        Me.XrTableCell349.Name = "XrTableCell349"
        Me.XrTableCell349.Text = " "
        Me.XrTableCell349.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell350
        ' 
        Me.XrTableCell350.Dpi = 254.0!
        Me.XrTableCell350.Name = "XrTableCell350"
        Me.XrTableCell350.Text = " "
        Me.XrTableCell350.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell351
        ' 
        Me.XrTableCell351.Dpi = 254.0!
        Me.XrTableCell351.Name = "XrTableCell351"
        Me.XrTableCell351.Text = " "
        Me.XrTableCell351.Weight = 0.140073388071354R
        ' 
        ' XrTableRow28
        ' 
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell314, Me.XrTableCell315, Me.XrTableCell316, Me.XrTableCell317, Me.XrTableCell318, Me.XrTableCell319, Me.XrTableCell320, Me.XrTableCell321, Me.XrTableCell322, Me.XrTableCell323, Me.XrTableCell324, Me.XrTableCell325, Me.XrTableCell326, Me.XrTableCell327, Me.XrTableCell328, Me.XrTableCell329, Me.XrTableCell330, Me.XrTableCell331, Me.XrTableCell332})
        Me.XrTableRow28.Dpi = 254.0!
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Weight = 0.2609341944991562R
        ' 
        ' XrTableCell314
        ' 
        Me.XrTableCell314.Dpi = 254.0!
        Me.XrTableCell314.Name = "XrTableCell314"
        Me.XrTableCell314.Text = " "
        Me.XrTableCell314.Weight = 0.11160029572092103R
        ' 
        ' XrTableCell315
        ' 
        Me.XrTableCell315.Dpi = 254.0!
        Me.XrTableCell315.Name = "XrTableCell315"
        Me.XrTableCell315.Text = " "
        Me.XrTableCell315.Weight = 0.2298963811199527R
        ' 
        ' XrTableCell316
        ' 
        Me.XrTableCell316.Dpi = 254.0!
        Me.XrTableCell316.Name = "XrTableCell316"
        Me.XrTableCell316.Text = " "
        Me.XrTableCell316.Weight = 0.22989633003343213R
        ' 
        ' XrTableCell317
        ' 
        Me.XrTableCell317.Dpi = 254.0!
        Me.XrTableCell317.Name = "XrTableCell317"
        Me.XrTableCell317.Text = " "
        Me.XrTableCell317.Weight = 0.5022010657039164R
        ' 
        ' XrTableCell318
        ' 
        Me.XrTableCell318.Dpi = 254.0!
        Me.XrTableCell318.Name = "XrTableCell318"
        Me.XrTableCell318.Text = " "
        Me.XrTableCell318.Weight = 0.07364435136428193R
        ' 
        ' XrTableCell319
        ' 
        Me.XrTableCell319.Dpi = 254.0!
        Me.XrTableCell319.Name = "XrTableCell319"
        Me.XrTableCell319.Text = " "
        Me.XrTableCell319.Weight = 0.07364455571036439R
        ' 
        ' XrTableCell320
        ' 
        Me.XrTableCell320.Dpi = 254.0!
        Me.XrTableCell320.Name = "XrTableCell320"
        Me.XrTableCell320.Text = " "
        Me.XrTableCell320.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell321
        ' 
        Me.XrTableCell321.Dpi = 254.0!
        Me.XrTableCell321.Name = "XrTableCell321"
        Me.XrTableCell321.Text = " "
        Me.XrTableCell321.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell322
        ' 
        Me.XrTableCell322.Dpi = 254.0!
        Me.XrTableCell322.Name = "XrTableCell322"
        Me.XrTableCell322.Text = " "
        Me.XrTableCell322.Weight = 0.1395005385815874R
        ' 
        ' XrTableCell323
        ' 
        Me.XrTableCell323.Dpi = 254.0!
        Me.XrTableCell323.Name = "XrTableCell323"
        Me.XrTableCell323.Text = " "
        Me.XrTableCell323.Weight = 0.13950012452979335R
        ' 
        ' XrTableCell324
        ' 
        Me.XrTableCell324.Dpi = 254.0!
        Me.XrTableCell324.Name = "XrTableCell324"
        Me.XrTableCell324.Text = " "
        Me.XrTableCell324.Weight = 0.13950009047211293R
        ' 
        ' XrTableCell325
        ' 
        Me.XrTableCell325.Dpi = 254.0!
        Me.XrTableCell325.Name = "XrTableCell325"
        Me.XrTableCell325.Text = " "
        Me.XrTableCell325.Weight = 0.13950066945267994R
        ' 
        ' XrTableCell326
        ' 
        Me.XrTableCell326.Dpi = 254.0!
        Me.XrTableCell326.Name = "XrTableCell326"
        Me.XrTableCell326.Text = " "
        Me.XrTableCell326.Weight = 0.13950012363652184R
        ' 
        ' XrTableCell327
        ' 
        Me.XrTableCell327.Dpi = 254.0!
        Me.XrTableCell327.Name = "XrTableCell327"
        Me.XrTableCell327.Text = " "
        Me.XrTableCell327.Weight = 0.13950053188205105R
        ' 
        ' XrTableCell328
        ' 
        Me.XrTableCell328.Dpi = 254.0!
        Me.XrTableCell328.Name = "XrTableCell328"
        Me.XrTableCell328.Text = " "
        Me.XrTableCell328.Weight = 0.1394997144977211R
        ' 
        ' XrTableCell329
        ' 
        Me.XrTableCell329.Dpi = 254.0!
        Me.XrTableCell329.Name = "XrTableCell329"
        Me.XrTableCell329.Text = " "
        Me.XrTableCell329.Weight = 0.13950053600679657R
        ' 
        ' XrTableCell330
        ' 
        Me.XrTableCell330.Dpi = 254.0!
        Me.XrTableCell330.Name = "XrTableCell330"
        Me.XrTableCell330.Text = " "
        Me.XrTableCell330.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell331
        ' 
        Me.XrTableCell331.Dpi = 254.0!
        Me.XrTableCell331.Name = "XrTableCell331"
        Me.XrTableCell331.Text = " "
        Me.XrTableCell331.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell332
        ' 
        Me.XrTableCell332.Dpi = 254.0!
        Me.XrTableCell332.Name = "XrTableCell332"
        Me.XrTableCell332.Text = " "
        Me.XrTableCell332.Weight = 0.140073388071354R
        ' 
        ' XrTableRow27
        ' 
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell289, Me.XrTableCell290, Me.XrTableCell291, Me.XrTableCell292, Me.XrTableCell293, Me.XrTableCell294, Me.XrTableCell295, Me.XrTableCell296, Me.XrTableCell297, Me.XrTableCell298, Me.XrTableCell299, Me.XrTableCell301, Me.XrTableCell302, Me.XrTableCell308, Me.XrTableCell309, Me.XrTableCell310, Me.XrTableCell311, Me.XrTableCell312, Me.XrTableCell313})
        Me.XrTableRow27.Dpi = 254.0!
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Weight = 0.2609341944991562R
        ' 
        ' XrTableCell289
        ' 
        Me.XrTableCell289.Dpi = 254.0!
        Me.XrTableCell289.Name = "XrTableCell289"
        Me.XrTableCell289.Text = " "
        Me.XrTableCell289.Weight = 0.11160029572092103R
        ' 
        ' XrTableCell290
        ' 
        Me.XrTableCell290.Dpi = 254.0!
        Me.XrTableCell290.Name = "XrTableCell290"
        Me.XrTableCell290.Text = " "
        Me.XrTableCell290.Weight = 0.2298963811199527R
        ' 
        ' XrTableCell291
        ' 
        Me.XrTableCell291.Dpi = 254.0!
        Me.XrTableCell291.Name = "XrTableCell291"
        Me.XrTableCell291.Text = " "
        Me.XrTableCell291.Weight = 0.22989633003343213R
        ' 
        ' XrTableCell292
        ' 
        Me.XrTableCell292.Dpi = 254.0!
        Me.XrTableCell292.Name = "XrTableCell292"
        Me.XrTableCell292.Text = " "
        Me.XrTableCell292.Weight = 0.5022010657039164R
        ' 
        ' XrTableCell293
        ' 
        Me.XrTableCell293.Dpi = 254.0!
        Me.XrTableCell293.Name = "XrTableCell293"
        Me.XrTableCell293.Text = " "
        Me.XrTableCell293.Weight = 0.07364435136428193R
        ' 
        ' XrTableCell294
        ' 
        Me.XrTableCell294.Dpi = 254.0!
        Me.XrTableCell294.Name = "XrTableCell294"
        Me.XrTableCell294.Text = " "
        Me.XrTableCell294.Weight = 0.07364455571036439R
        ' 
        ' XrTableCell295
        ' 
        Me.XrTableCell295.Dpi = 254.0!
        Me.XrTableCell295.Name = "XrTableCell295"
        Me.XrTableCell295.Text = " "
        Me.XrTableCell295.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell296
        ' 
        Me.XrTableCell296.Dpi = 254.0!
        Me.XrTableCell296.Name = "XrTableCell296"
        Me.XrTableCell296.Text = " "
        Me.XrTableCell296.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell297
        ' 
        Me.XrTableCell297.Dpi = 254.0!
        Me.XrTableCell297.Name = "XrTableCell297"
        Me.XrTableCell297.Text = " "
        Me.XrTableCell297.Weight = 0.1395005385815874R
        ' 
        ' XrTableCell298
        ' 
        Me.XrTableCell298.Dpi = 254.0!
        Me.XrTableCell298.Name = "XrTableCell298"
        Me.XrTableCell298.Text = " "
        Me.XrTableCell298.Weight = 0.13950012452979335R
        ' 
        ' XrTableCell299
        ' 
        Me.XrTableCell299.Dpi = 254.0!
        Me.XrTableCell299.Name = "XrTableCell299"
        Me.XrTableCell299.Text = " "
        Me.XrTableCell299.Weight = 0.13950009047211293R
        ' 
        ' XrTableCell301
        ' 
        Me.XrTableCell301.Dpi = 254.0!
        Me.XrTableCell301.Name = "XrTableCell301"
        Me.XrTableCell301.Text = " "
        Me.XrTableCell301.Weight = 0.13950066945267994R
        ' 
        ' XrTableCell302
        ' 
        Me.XrTableCell302.Dpi = 254.0!
        Me.XrTableCell302.Name = "XrTableCell302"
        Me.XrTableCell302.Text = " "
        Me.XrTableCell302.Weight = 0.13950012363652184R
        ' 
        ' XrTableCell308
        ' 
        Me.XrTableCell308.Dpi = 254.0!
        Me.XrTableCell308.Name = "XrTableCell308"
        Me.XrTableCell308.Text = " "
        Me.XrTableCell308.Weight = 0.13950053188205105R
        ' 
        ' XrTableCell309
        ' 
        Me.XrTableCell309.Dpi = 254.0!
        Me.XrTableCell309.Name = "XrTableCell309"
        Me.XrTableCell309.Text = " "
        Me.XrTableCell309.Weight = 0.1394997144977211R
        ' 
        ' XrTableCell310
        ' 
        Me.XrTableCell310.Dpi = 254.0!
        Me.XrTableCell310.Name = "XrTableCell310"
        Me.XrTableCell310.Text = " "
        Me.XrTableCell310.Weight = 0.13950053600679657R
        ' 
        ' XrTableCell311
        ' 
        Me.XrTableCell311.Dpi = 254.0!
        Me.XrTableCell311.Name = "XrTableCell311"
        Me.XrTableCell311.Text = " "
        Me.XrTableCell311.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell312
        ' 
        Me.XrTableCell312.Dpi = 254.0!
        Me.XrTableCell312.Name = "XrTableCell312"
        Me.XrTableCell312.Text = " "
        Me.XrTableCell312.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell313
        ' 
        Me.XrTableCell313.Dpi = 254.0!
        Me.XrTableCell313.Name = "XrTableCell313"
        Me.XrTableCell313.Text = " "
        Me.XrTableCell313.Weight = 0.140073388071354R
        ' 
        ' XrTableRow26
        ' 
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell270, Me.XrTableCell271, Me.XrTableCell272, Me.XrTableCell273, Me.XrTableCell274, Me.XrTableCell275, Me.XrTableCell276, Me.XrTableCell277, Me.XrTableCell278, Me.XrTableCell279, Me.XrTableCell280, Me.XrTableCell281, Me.XrTableCell282, Me.XrTableCell283, Me.XrTableCell284, Me.XrTableCell285, Me.XrTableCell286, Me.XrTableCell287, Me.XrTableCell288})
        Me.XrTableRow26.Dpi = 254.0!
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Weight = 0.2609341944991562R
        ' 
        ' XrTableCell270
        ' 
        Me.XrTableCell270.Dpi = 254.0!
        Me.XrTableCell270.Name = "XrTableCell270"
        Me.XrTableCell270.Text = " "
        Me.XrTableCell270.Weight = 0.11160029572092103R
        ' 
        ' XrTableCell271
        ' 
        Me.XrTableCell271.Dpi = 254.0!
        Me.XrTableCell271.Name = "XrTableCell271"
        Me.XrTableCell271.Text = " "
        Me.XrTableCell271.Weight = 0.2298963811199527R
        ' 
        ' XrTableCell272
        ' 
        Me.XrTableCell272.Dpi = 254.0!
        Me.XrTableCell272.Name = "XrTableCell272"
        Me.XrTableCell272.Text = " "
        Me.XrTableCell272.Weight = 0.22989633003343213R
        ' 
        ' XrTableCell273
        ' 
        Me.XrTableCell273.Dpi = 254.0!
        Me.XrTableCell273.Name = "XrTableCell273"
        Me.XrTableCell273.Text = " "
        Me.XrTableCell273.Weight = 0.5022010657039164R
        ' 
        ' XrTableCell274
        ' 
        Me.XrTableCell274.Dpi = 254.0!
        Me.XrTableCell274.Name = "XrTableCell274"
        Me.XrTableCell274.Text = " "
        Me.XrTableCell274.Weight = 0.07364435136428193R
        ' 
        ' XrTableCell275
        ' 
        Me.XrTableCell275.Dpi = 254.0!
        Me.XrTableCell275.Name = "XrTableCell275"
        Me.XrTableCell275.Text = " "
        Me.XrTableCell275.Weight = 0.07364455571036439R
        ' 
        ' XrTableCell276
        ' 
        Me.XrTableCell276.Dpi = 254.0!
        Me.XrTableCell276.Name = "XrTableCell276"
        Me.XrTableCell276.Text = " "
        Me.XrTableCell276.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell277
        ' 
        Me.XrTableCell277.Dpi = 254.0!
        Me.XrTableCell277.Name = "XrTableCell277"
        Me.XrTableCell277.Text = " "
        Me.XrTableCell277.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell278
        ' 
        Me.XrTableCell278.Dpi = 254.0!
        Me.XrTableCell278.Name = "XrTableCell278"
        Me.XrTableCell278.Text = " "
        Me.XrTableCell278.Weight = 0.1395005385815874R
        ' 
        ' XrTableCell279
        ' 
        Me.XrTableCell279.Dpi = 254.0!
        Me.XrTableCell279.Name = "XrTableCell279"
        Me.XrTableCell279.Text = " "
        Me.XrTableCell279.Weight = 0.13950012452979335R
        ' 
        ' XrTableCell280
        ' 
        Me.XrTableCell280.Dpi = 254.0!
        Me.XrTableCell280.Name = "XrTableCell280"
        Me.XrTableCell280.Text = " "
        Me.XrTableCell280.Weight = 0.13950009047211293R
        ' 
        ' XrTableCell281
        ' 
        Me.XrTableCell281.Dpi = 254.0!
        Me.XrTableCell281.Name = "XrTableCell281"
        Me.XrTableCell281.Text = " "
        Me.XrTableCell281.Weight = 0.13950066945267994R
        ' 
        ' XrTableCell282
        ' 
        Me.XrTableCell282.Dpi = 254.0!
        Me.XrTableCell282.Name = "XrTableCell282"
        Me.XrTableCell282.Text = " "
        Me.XrTableCell282.Weight = 0.13950012363652184R
        ' 
        ' XrTableCell283
        ' 
        Me.XrTableCell283.Dpi = 254.0!
        Me.XrTableCell283.Name = "XrTableCell283"
        Me.XrTableCell283.Text = " "
        Me.XrTableCell283.Weight = 0.13950053188205105R
        ' 
        ' XrTableCell284
        ' 
        Me.XrTableCell284.Dpi = 254.0!
        Me.XrTableCell284.Name = "XrTableCell284"
        Me.XrTableCell284.Text = " "
        Me.XrTableCell284.Weight = 0.1394997144977211R
        ' 
        ' XrTableCell285
        ' 
        Me.XrTableCell285.Dpi = 254.0!
        Me.XrTableCell285.Name = "XrTableCell285"
        Me.XrTableCell285.Text = " "
        Me.XrTableCell285.Weight = 0.13950053600679657R
        ' 
        ' XrTableCell286
        ' 
        Me.XrTableCell286.Dpi = 254.0!
        Me.XrTableCell286.Name = "XrTableCell286"
        Me.XrTableCell286.Text = " "
        Me.XrTableCell286.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell287
        ' 
        Me.XrTableCell287.Dpi = 254.0!
        Me.XrTableCell287.Name = "XrTableCell287"
        Me.XrTableCell287.Text = " "
        Me.XrTableCell287.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell288
        ' 
        Me.XrTableCell288.Dpi = 254.0!
        Me.XrTableCell288.Name = "XrTableCell288"
        Me.XrTableCell288.Text = " "
        Me.XrTableCell288.Weight = 0.140073388071354R
        ' 
        ' XrTableRow25
        ' 
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell251, Me.XrTableCell252, Me.XrTableCell253, Me.XrTableCell254, Me.XrTableCell255, Me.XrTableCell256, Me.XrTableCell257, Me.XrTableCell258, Me.XrTableCell259, Me.XrTableCell260, Me.XrTableCell261, Me.XrTableCell262, Me.XrTableCell263, Me.XrTableCell264, Me.XrTableCell265, Me.XrTableCell266, Me.XrTableCell267, Me.XrTableCell268, Me.XrTableCell269})
        Me.XrTableRow25.Dpi = 254.0!
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Weight = 0.2609341944991562R
        ' 
        ' XrTableCell251
        ' 
        Me.XrTableCell251.Dpi = 254.0!
        Me.XrTableCell251.Name = "XrTableCell251"
        Me.XrTableCell251.Text = " "
        Me.XrTableCell251.Weight = 0.11160029572092103R
        ' 
        ' XrTableCell252
        ' 
        Me.XrTableCell252.Dpi = 254.0!
        Me.XrTableCell252.Name = "XrTableCell252"
        Me.XrTableCell252.Text = " "
        Me.XrTableCell252.Weight = 0.2298963811199527R
        ' 
        ' XrTableCell253
        ' 
        Me.XrTableCell253.Dpi = 254.0!
        Me.XrTableCell253.Name = "XrTableCell253"
        Me.XrTableCell253.Text = " "
        Me.XrTableCell253.Weight = 0.22989633003343213R
        ' 
        ' XrTableCell254
        ' 
        Me.XrTableCell254.Dpi = 254.0!
        Me.XrTableCell254.Name = "XrTableCell254"
        Me.XrTableCell254.Text = " "
        Me.XrTableCell254.Weight = 0.5022010657039164R
        ' 
        ' XrTableCell255
        ' 
        Me.XrTableCell255.Dpi = 254.0!
        Me.XrTableCell255.Name = "XrTableCell255"
        Me.XrTableCell255.Text = " "
        Me.XrTableCell255.Weight = 0.07364435136428193R
        ' 
        ' XrTableCell256
        ' 
        Me.XrTableCell256.Dpi = 254.0!
        Me.XrTableCell256.Name = "XrTableCell256"
        Me.XrTableCell256.Text = " "
        Me.XrTableCell256.Weight = 0.07364455571036439R
        ' 
        ' XrTableCell257
        ' 
        Me.XrTableCell257.Dpi = 254.0!
        Me.XrTableCell257.Name = "XrTableCell257"
        Me.XrTableCell257.Text = " "
        Me.XrTableCell257.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell258
        ' 
        Me.XrTableCell258.Dpi = 254.0!
        Me.XrTableCell258.Name = "XrTableCell258"
        Me.XrTableCell258.Text = " "
        Me.XrTableCell258.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell259
        ' 
        Me.XrTableCell259.Dpi = 254.0!
        Me.XrTableCell259.Name = "XrTableCell259"
        Me.XrTableCell259.Text = " "
        Me.XrTableCell259.Weight = 0.1395005385815874R
        ' 
        ' XrTableCell260
        ' 
        Me.XrTableCell260.Dpi = 254.0!
        Me.XrTableCell260.Name = "XrTableCell260"
        Me.XrTableCell260.Text = " "
        Me.XrTableCell260.Weight = 0.13950012452979335R
        ' 
        ' XrTableCell261
        ' 
        Me.XrTableCell261.Dpi = 254.0!
        Me.XrTableCell261.Name = "XrTableCell261"
        Me.XrTableCell261.Text = " "
        Me.XrTableCell261.Weight = 0.13950009047211293R
        ' 
        ' XrTableCell262
        ' 
        Me.XrTableCell262.Dpi = 254.0!
        Me.XrTableCell262.Name = "XrTableCell262"
        Me.XrTableCell262.Text = " "
        Me.XrTableCell262.Weight = 0.13950066945267994R
        ' 
        ' XrTableCell263
        ' 
        Me.XrTableCell263.Dpi = 254.0!
        Me.XrTableCell263.Name = "XrTableCell263"
        Me.XrTableCell263.Text = " "
        Me.XrTableCell263.Weight = 0.13950012363652184R
        ' 
        ' XrTableCell264
        ' 
        Me.XrTableCell264.Dpi = 254.0!
        Me.XrTableCell264.Name = "XrTableCell264"
        Me.XrTableCell264.Text = " "
        Me.XrTableCell264.Weight = 0.13950053188205105R
        ' 
        ' XrTableCell265
        ' 
        Me.XrTableCell265.Dpi = 254.0!
        Me.XrTableCell265.Name = "XrTableCell265"
        Me.XrTableCell265.Text = " "
        Me.XrTableCell265.Weight = 0.1394997144977211R
        ' 
        ' XrTableCell266
        ' 
        Me.XrTableCell266.Dpi = 254.0!
        Me.XrTableCell266.Name = "XrTableCell266"
        Me.XrTableCell266.Text = " "
        Me.XrTableCell266.Weight = 0.13950053600679657R
        ' 
        ' XrTableCell267
        ' 
        Me.XrTableCell267.Dpi = 254.0!
        Me.XrTableCell267.Name = "XrTableCell267"
        Me.XrTableCell267.Text = " "
        Me.XrTableCell267.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell268
        ' 
        Me.XrTableCell268.Dpi = 254.0!
        Me.XrTableCell268.Name = "XrTableCell268"
        Me.XrTableCell268.Text = " "
        Me.XrTableCell268.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell269
        ' 
        Me.XrTableCell269.Dpi = 254.0!
        Me.XrTableCell269.Name = "XrTableCell269"
        Me.XrTableCell269.Text = " "
        Me.XrTableCell269.Weight = 0.140073388071354R
        ' 
        ' XrTableRow24
        ' 
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell232, Me.XrTableCell233, Me.XrTableCell234, Me.XrTableCell235, Me.XrTableCell236, Me.XrTableCell237, Me.XrTableCell238, Me.XrTableCell239, Me.XrTableCell240, Me.XrTableCell241, Me.XrTableCell242, Me.XrTableCell243, Me.XrTableCell244, Me.XrTableCell245, Me.XrTableCell246, Me.XrTableCell247, Me.XrTableCell248, Me.XrTableCell249, Me.XrTableCell250})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Weight = 0.2609341944991562R
        ' 
        ' XrTableCell232
        ' 
        Me.XrTableCell232.Dpi = 254.0!
        Me.XrTableCell232.Name = "XrTableCell232"
        Me.XrTableCell232.Text = " "
        Me.XrTableCell232.Weight = 0.11160029572092103R
        ' 
        ' XrTableCell233
        ' 
        Me.XrTableCell233.Dpi = 254.0!
        Me.XrTableCell233.Name = "XrTableCell233"
        Me.XrTableCell233.Text = " "
        Me.XrTableCell233.Weight = 0.2298963811199527R
        ' 
        ' XrTableCell234
        ' 
        Me.XrTableCell234.Dpi = 254.0!
        Me.XrTableCell234.Name = "XrTableCell234"
        Me.XrTableCell234.Text = " "
        Me.XrTableCell234.Weight = 0.22989633003343213R
        ' 
        ' XrTableCell235
        ' 
        Me.XrTableCell235.Dpi = 254.0!
        Me.XrTableCell235.Name = "XrTableCell235"
        Me.XrTableCell235.Text = " "
        Me.XrTableCell235.Weight = 0.5022010657039164R
        ' 
        ' XrTableCell236
        ' 
        Me.XrTableCell236.Dpi = 254.0!
        Me.XrTableCell236.Name = "XrTableCell236"
        Me.XrTableCell236.Text = " "
        Me.XrTableCell236.Weight = 0.07364435136428193R
        ' 
        ' XrTableCell237
        ' 
        Me.XrTableCell237.Dpi = 254.0!
        Me.XrTableCell237.Name = "XrTableCell237"
        Me.XrTableCell237.Text = " "
        Me.XrTableCell237.Weight = 0.07364455571036439R
        ' 
        ' XrTableCell238
        ' 
        Me.XrTableCell238.Dpi = 254.0!
        Me.XrTableCell238.Name = "XrTableCell238"
        Me.XrTableCell238.Text = " "
        Me.XrTableCell238.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell239
        ' 
        Me.XrTableCell239.Dpi = 254.0!
        Me.XrTableCell239.Name = "XrTableCell239"
        Me.XrTableCell239.Text = " "
        Me.XrTableCell239.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell240
        ' 
        Me.XrTableCell240.Dpi = 254.0!
        Me.XrTableCell240.Name = "XrTableCell240"
        Me.XrTableCell240.Text = " "
        Me.XrTableCell240.Weight = 0.1395005385815874R
        ' 
        ' XrTableCell241
        ' 
        Me.XrTableCell241.Dpi = 254.0!
        Me.XrTableCell241.Name = "XrTableCell241"
        Me.XrTableCell241.Text = " "
        Me.XrTableCell241.Weight = 0.13950012452979335R
        ' 
        ' XrTableCell242
        ' 
        Me.XrTableCell242.Dpi = 254.0!
        Me.XrTableCell242.Name = "XrTableCell242"
        Me.XrTableCell242.Text = " "
        Me.XrTableCell242.Weight = 0.13950009047211293R
        ' 
        ' XrTableCell243
        ' 
        Me.XrTableCell243.Dpi = 254.0!
        Me.XrTableCell243.Name = "XrTableCell243"
        Me.XrTableCell243.Text = " "
        Me.XrTableCell243.Weight = 0.13950066945267994R
        ' 
        ' XrTableCell244
        ' 
        Me.XrTableCell244.Dpi = 254.0!
        Me.XrTableCell244.Name = "XrTableCell244"
        Me.XrTableCell244.Text = " "
        Me.XrTableCell244.Weight = 0.13950012363652184R
        ' 
        ' XrTableCell245
        ' 
        Me.XrTableCell245.Dpi = 254.0!
        Me.XrTableCell245.Name = "XrTableCell245"
        Me.XrTableCell245.Text = " "
        Me.XrTableCell245.Weight = 0.13950053188205105R
        ' 
        ' XrTableCell246
        ' 
        Me.XrTableCell246.Dpi = 254.0!
        Me.XrTableCell246.Name = "XrTableCell246"
        Me.XrTableCell246.Text = " "
        Me.XrTableCell246.Weight = 0.1394997144977211R
        ' 
        ' XrTableCell247
        ' 
        Me.XrTableCell247.Dpi = 254.0!
        Me.XrTableCell247.Name = "XrTableCell247"
        Me.XrTableCell247.Text = " "
        Me.XrTableCell247.Weight = 0.13950053600679657R
        ' 
        ' XrTableCell248
        ' 
        Me.XrTableCell248.Dpi = 254.0!
        Me.XrTableCell248.Name = "XrTableCell248"
        Me.XrTableCell248.Text = " "
        Me.XrTableCell248.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell249
        ' 
        Me.XrTableCell249.Dpi = 254.0!
        Me.XrTableCell249.Name = "XrTableCell249"
        Me.XrTableCell249.Text = " "
        Me.XrTableCell249.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell250
        ' 
        Me.XrTableCell250.Dpi = 254.0!
        Me.XrTableCell250.Name = "XrTableCell250"
        Me.XrTableCell250.Text = " "
        Me.XrTableCell250.Weight = 0.140073388071354R
        ' 
        ' XrTableRow23
        ' 
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell213, Me.XrTableCell214, Me.XrTableCell215, Me.XrTableCell216, Me.XrTableCell217, Me.XrTableCell218, Me.XrTableCell219, Me.XrTableCell220, Me.XrTableCell221, Me.XrTableCell222, Me.XrTableCell223, Me.XrTableCell224, Me.XrTableCell225, Me.XrTableCell226, Me.XrTableCell227, Me.XrTableCell228, Me.XrTableCell229, Me.XrTableCell230, Me.XrTableCell231})
        Me.XrTableRow23.Dpi = 254.0!
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Weight = 0.2609341944991562R
        ' 
        ' XrTableCell213
        ' 
        Me.XrTableCell213.Dpi = 254.0!
        Me.XrTableCell213.Name = "XrTableCell213"
        Me.XrTableCell213.Text = " "
        Me.XrTableCell213.Weight = 0.11160029572092103R
        ' 
        ' XrTableCell214
        ' 
        Me.XrTableCell214.Dpi = 254.0!
        Me.XrTableCell214.Name = "XrTableCell214"
        Me.XrTableCell214.Text = " "
        Me.XrTableCell214.Weight = 0.2298963811199527R
        ' 
        ' XrTableCell215
        ' 
        Me.XrTableCell215.Dpi = 254.0!
        Me.XrTableCell215.Name = "XrTableCell215"
        Me.XrTableCell215.Text = " "
        Me.XrTableCell215.Weight = 0.22989633003343213R
        ' 
        ' XrTableCell216
        ' 
        Me.XrTableCell216.Dpi = 254.0!
        Me.XrTableCell216.Name = "XrTableCell216"
        Me.XrTableCell216.Text = " "
        Me.XrTableCell216.Weight = 0.5022010657039164R
        ' 
        ' XrTableCell217
        ' 
        Me.XrTableCell217.Dpi = 254.0!
        Me.XrTableCell217.Name = "XrTableCell217"
        Me.XrTableCell217.Text = " "
        Me.XrTableCell217.Weight = 0.07364435136428193R
        ' 
        ' XrTableCell218
        ' 
        Me.XrTableCell218.Dpi = 254.0!
        Me.XrTableCell218.Name = "XrTableCell218"
        Me.XrTableCell218.Text = " "
        Me.XrTableCell218.Weight = 0.07364455571036439R
        ' 
        ' XrTableCell219
        ' 
        Me.XrTableCell219.Dpi = 254.0!
        Me.XrTableCell219.Name = "XrTableCell219"
        Me.XrTableCell219.Text = " "
        Me.XrTableCell219.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell220
        ' 
        Me.XrTableCell220.Dpi = 254.0!
        Me.XrTableCell220.Name = "XrTableCell220"
        Me.XrTableCell220.Text = " "
        Me.XrTableCell220.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell221
        ' 
        Me.XrTableCell221.Dpi = 254.0!
        Me.XrTableCell221.Name = "XrTableCell221"
        Me.XrTableCell221.Text = " "
        Me.XrTableCell221.Weight = 0.1395005385815874R
        ' 
        ' XrTableCell222
        ' 
        Me.XrTableCell222.Dpi = 254.0!
        Me.XrTableCell222.Name = "XrTableCell222"
        Me.XrTableCell222.Text = " "
        Me.XrTableCell222.Weight = 0.13950012452979335R
        ' 
        ' XrTableCell223
        ' 
        Me.XrTableCell223.Dpi = 254.0!
        Me.XrTableCell223.Name = "XrTableCell223"
        Me.XrTableCell223.Text = " "
        Me.XrTableCell223.Weight = 0.13950009047211293R
        ' 
        ' XrTableCell224
        ' 
        Me.XrTableCell224.Dpi = 254.0!
        Me.XrTableCell224.Name = "XrTableCell224"
        Me.XrTableCell224.Text = " "
        Me.XrTableCell224.Weight = 0.13950066945267994R
        ' 
        ' XrTableCell225
        ' 
        Me.XrTableCell225.Dpi = 254.0!
        Me.XrTableCell225.Name = "XrTableCell225"
        Me.XrTableCell225.Text = " "
        Me.XrTableCell225.Weight = 0.13950012363652184R
        ' 
        ' XrTableCell226
        ' 
        Me.XrTableCell226.Dpi = 254.0!
        Me.XrTableCell226.Name = "XrTableCell226"
        Me.XrTableCell226.Text = " "
        Me.XrTableCell226.Weight = 0.13950053188205105R
        ' 
        ' XrTableCell227
        ' 
        Me.XrTableCell227.Dpi = 254.0!
        Me.XrTableCell227.Name = "XrTableCell227"
        Me.XrTableCell227.Text = " "
        Me.XrTableCell227.Weight = 0.1394997144977211R
        ' 
        ' XrTableCell228
        ' 
        Me.XrTableCell228.Dpi = 254.0!
        Me.XrTableCell228.Name = "XrTableCell228"
        Me.XrTableCell228.Text = " "
        Me.XrTableCell228.Weight = 0.13950053600679657R
        ' 
        ' XrTableCell229
        ' 
        Me.XrTableCell229.Dpi = 254.0!
        Me.XrTableCell229.Name = "XrTableCell229"
        Me.XrTableCell229.Text = " "
        Me.XrTableCell229.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell230
        ' 
        Me.XrTableCell230.Dpi = 254.0!
        Me.XrTableCell230.Name = "XrTableCell230"
        Me.XrTableCell230.Text = " "
        Me.XrTableCell230.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell231
        ' 
        Me.XrTableCell231.Dpi = 254.0!
        Me.XrTableCell231.Name = "XrTableCell231"
        Me.XrTableCell231.Text = " "
        Me.XrTableCell231.Weight = 0.140073388071354R
        ' 
        ' XrTableRow22
        ' 
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell194, Me.XrTableCell195, Me.XrTableCell196, Me.XrTableCell197, Me.XrTableCell198, Me.XrTableCell199, Me.XrTableCell200, Me.XrTableCell201, Me.XrTableCell202, Me.XrTableCell203, Me.XrTableCell204, Me.XrTableCell205, Me.XrTableCell206, Me.XrTableCell207, Me.XrTableCell208, Me.XrTableCell209, Me.XrTableCell210, Me.XrTableCell211, Me.XrTableCell212})
        Me.XrTableRow22.Dpi = 254.0!
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Weight = 0.2609341944991562R
        ' 
        ' XrTableCell194
        ' 
        Me.XrTableCell194.Dpi = 254.0!
        Me.XrTableCell194.Name = "XrTableCell194"
        Me.XrTableCell194.Text = " "
        Me.XrTableCell194.Weight = 0.11160029572092103R
        ' 
        ' XrTableCell195
        ' 
        Me.XrTableCell195.Dpi = 254.0!
        Me.XrTableCell195.Name = "XrTableCell195"
        Me.XrTableCell195.Text = " "
        Me.XrTableCell195.Weight = 0.2298963811199527R
        ' 
        ' XrTableCell196
        ' 
        Me.XrTableCell196.Dpi = 254.0!
        Me.XrTableCell196.Name = "XrTableCell196"
        Me.XrTableCell196.Text = " "
        Me.XrTableCell196.Weight = 0.22989633003343213R
        ' 
        ' XrTableCell197
        ' 
        Me.XrTableCell197.Dpi = 254.0!
        Me.XrTableCell197.Name = "XrTableCell197"
        Me.XrTableCell197.Text = " "
        Me.XrTableCell197.Weight = 0.5022010657039164R
        ' 
        ' XrTableCell198
        ' 
        Me.XrTableCell198.Dpi = 254.0!
        Me.XrTableCell198.Name = "XrTableCell198"
        Me.XrTableCell198.Text = " "
        Me.XrTableCell198.Weight = 0.07364435136428193R
        ' 
        ' XrTableCell199
        ' 
        Me.XrTableCell199.Dpi = 254.0!
        Me.XrTableCell199.Name = "XrTableCell199"
        Me.XrTableCell199.Text = " "
        Me.XrTableCell199.Weight = 0.07364455571036439R
        ' 
        ' XrTableCell200
        ' 
        Me.XrTableCell200.Dpi = 254.0!
        Me.XrTableCell200.Name = "XrTableCell200"
        Me.XrTableCell200.Text = " "
        Me.XrTableCell200.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell201
        ' 
        Me.XrTableCell201.Dpi = 254.0!
        Me.XrTableCell201.Name = "XrTableCell201"
        Me.XrTableCell201.Text = " "
        Me.XrTableCell201.Weight = 0.13950025760572396R
        ' 
        ' XrTableCell202
        ' 
        Me.XrTableCell202.Dpi = 254.0!
        Me.XrTableCell202.Name = "XrTableCell202"
        Me.XrTableCell202.Text = " "
        Me.XrTableCell202.Weight = 0.1395005385815874R
        ' 
        ' XrTableCell203
        ' 
        Me.XrTableCell203.Dpi = 254.0!
        Me.XrTableCell203.Name = "XrTableCell203"
        Me.XrTableCell203.Text = " "
        Me.XrTableCell203.Weight = 0.13950012452979335R
        ' 
        ' XrTableCell204
        ' 
        Me.XrTableCell204.Dpi = 254.0!
        Me.XrTableCell204.Name = "XrTableCell204"
        Me.XrTableCell204.Text = " "
        Me.XrTableCell204.Weight = 0.13950009047211293R
        ' 
        ' XrTableCell205
        ' 
        Me.XrTableCell205.Dpi = 254.0!
        Me.XrTableCell205.Name = "XrTableCell205"
        Me.XrTableCell205.Text = " "
        Me.XrTableCell205.Weight = 0.13950066945267994R
        ' 
        ' XrTableCell206
        ' 
        Me.XrTableCell206.Dpi = 254.0!
        Me.XrTableCell206.Name = "XrTableCell206"
        Me.XrTableCell206.Text = " "
        Me.XrTableCell206.Weight = 0.13950012363652184R
        ' 
        ' XrTableCell207
        ' 
        Me.XrTableCell207.Dpi = 254.0!
        Me.XrTableCell207.Name = "XrTableCell207"
        Me.XrTableCell207.Text = " "
        Me.XrTableCell207.Weight = 0.13950053188205105R
        ' 
        ' XrTableCell208
        ' 
        Me.XrTableCell208.Dpi = 254.0!
        Me.XrTableCell208.Name = "XrTableCell208"
        Me.XrTableCell208.Text = " "
        Me.XrTableCell208.Weight = 0.1394997144977211R
        ' 
        ' XrTableCell209
        ' 
        Me.XrTableCell209.Dpi = 254.0!
        Me.XrTableCell209.Name = "XrTableCell209"
        Me.XrTableCell209.Text = " "
        Me.XrTableCell209.Weight = 0.13950053600679657R
        ' 
        ' XrTableCell210
        ' 
        Me.XrTableCell210.Dpi = 254.0!
        Me.XrTableCell210.Name = "XrTableCell210"
        Me.XrTableCell210.Text = " "
        Me.XrTableCell210.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell211
        ' 
        Me.XrTableCell211.Dpi = 254.0!
        Me.XrTableCell211.Name = "XrTableCell211"
        Me.XrTableCell211.Text = " "
        Me.XrTableCell211.Weight = 0.13801997740897637R
        ' 
        ' XrTableCell212
        ' 
        Me.XrTableCell212.Dpi = 254.0!
        Me.XrTableCell212.Name = "XrTableCell212"
        Me.XrTableCell212.Text = " "
        Me.XrTableCell212.Weight = 0.140073388071354R
        ' 
        ' XrTableRow31
        ' 
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell371, Me.XrTableCell372, Me.XrTableCell373, Me.XrTableCell374, Me.XrTableCell375, Me.XrTableCell376, Me.XrTableCell377, Me.XrTableCell378, Me.XrTableCell379, Me.XrTableCell380, Me.XrTableCell381, Me.XrTableCell382, Me.XrTableCell383, Me.XrTableCell384, Me.XrTableCell385, Me.XrTableCell386, Me.XrTableCell387, Me.XrTableCell388, Me.XrTableCell389})
        Me.XrTableRow31.Dpi = 254.0!
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Weight = 0.2609341944991562R
        ' 
        ' XrTableCell371
        ' 
        Me.XrTableCell371.Dpi = 254.0!
        Me.XrTableCell371.Name = "XrTableCell371"
        Me.XrTableCell371.Text = " "
        Me.XrTableCell371.Weight = 0.11160029572092103R
        ' 
        ' XrTableCell372
        ' 
        Me.XrTableCell372.Dpi = 254.0!
        Me.XrTableCell372.Name = "XrTableCell372"
        Me.XrTableCell372.Text = " "
        Me.XrTableCell372.Weight = 0.2298963811199527R
    End Sub

End Class
