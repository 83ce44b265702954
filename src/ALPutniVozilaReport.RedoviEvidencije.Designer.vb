Partial Class ALPutniVozilaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'XrTableCell267
        '
        Me.XrTableCell267.Name = "XrTableCell267"
        Me.XrTableCell267.Text = " "
        Me.XrTableCell267.Weight = 0.19530036435010376R
        Me.XrTableCell267.WordWrap = False
        '
        'XrTableCell268
        '
        Me.XrTableCell268.Dpi = 254.0!
        Me.XrTableCell268.Name = "XrTableCell268"
        Me.XrTableCell268.Text = " "
        Me.XrTableCell268.Weight = 0.1953003634568323R
        Me.XrTableCell268.WordWrap = False
        '
        'XrTableCell269
        '
        Me.XrTableCell269.Dpi = 254.0!
        Me.XrTableCell269.Name = "XrTableCell269"
        Me.XrTableCell269.Text = " "
        Me.XrTableCell269.Weight = 0.1953003634568323R
        '
        'XrTableCell270
        '
        Me.XrTableCell270.Dpi = 254.0!
        Me.XrTableCell270.Name = "XrTableCell270"
        Me.XrTableCell270.Text = " "
        Me.XrTableCell270.Weight = 0.19201744514683702R
        Me.XrTableCell270.WordWrap = False
        '
        'XrTableCell271
        '
        Me.XrTableCell271.Dpi = 254.0!
        Me.XrTableCell271.Name = "XrTableCell271"
        Me.XrTableCell271.Text = " "
        Me.XrTableCell271.Weight = 0.12966549362930635R
        Me.XrTableCell271.WordWrap = False
        '
        'XrTableCell272
        '
        Me.XrTableCell272.Dpi = 254.0!
        Me.XrTableCell272.Name = "XrTableCell272"
        Me.XrTableCell272.Text = " "
        Me.XrTableCell272.Weight = 0.2871685097775515R
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell169, Me.XrTableCell170, Me.XrTableCell171, Me.XrTableCell172, Me.XrTableCell173, Me.XrTableCell174, Me.XrTableCell175, Me.XrTableCell176, Me.XrTableCell177, Me.XrTableCell178, Me.XrTableCell179, Me.XrTableCell180, Me.XrTableCell181})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Weight = 0.14232782081655995R
        '
        'XrTableCell169
        '
        Me.XrTableCell169.Dpi = 254.0!
        Me.XrTableCell169.Name = "XrTableCell169"
        Me.XrTableCell169.Text = " "
        Me.XrTableCell169.Weight = 0.1674003141663088R
        Me.XrTableCell169.WordWrap = False
        '
        'XrTableCell170
        '
        Me.XrTableCell170.Dpi = 254.0!
        Me.XrTableCell170.Name = "XrTableCell170"
        Me.XrTableCell170.Text = " "
        Me.XrTableCell170.Weight = 0.21546091407478074R
        '
        'XrTableCell171
        '
        Me.XrTableCell171.Dpi = 254.0!
        Me.XrTableCell171.Name = "XrTableCell171"
        Me.XrTableCell171.Text = " "
        Me.XrTableCell171.Weight = 0.25065598478343964R
        '
        'XrTableCell172
        '
        Me.XrTableCell172.Dpi = 254.0!
        Me.XrTableCell172.Name = "XrTableCell172"
        Me.XrTableCell172.Text = " "
        Me.XrTableCell172.Weight = 0.6178283353262908R
        '
        'XrTableCell173
        '
        Me.XrTableCell173.Dpi = 254.0!
        Me.XrTableCell173.Name = "XrTableCell173"
        Me.XrTableCell173.Text = " "
        Me.XrTableCell173.Weight = 0.19530035982706473R
        '
        'XrTableCell174
        '
        Me.XrTableCell174.Dpi = 254.0!
        Me.XrTableCell174.Name = "XrTableCell174"
        Me.XrTableCell174.Text = " "
        Me.XrTableCell174.Weight = 0.19530035268089269R
        '
        'XrTableCell175
        '
        Me.XrTableCell175.Dpi = 254.0!
        Me.XrTableCell175.Name = "XrTableCell175"
        Me.XrTableCell175.Text = " "
        Me.XrTableCell175.Weight = 0.1953003661366468R
        Me.XrTableCell175.WordWrap = False
        '
        'XrTableCell176
        '
        Me.XrTableCell176.Dpi = 254.0!
        Me.XrTableCell176.Name = "XrTableCell176"
        Me.XrTableCell176.Text = " "
        Me.XrTableCell176.Weight = 0.19530036435010376R
        Me.XrTableCell176.WordWrap = False
        '
        'XrTableCell177
        '
        Me.XrTableCell177.Dpi = 254.0!
        Me.XrTableCell177.Name = "XrTableCell177"
        Me.XrTableCell177.Text = " "
        Me.XrTableCell177.Weight = 0.1953003634568323R
        Me.XrTableCell177.WordWrap = False
        '
        'XrTableCell178
        '
        Me.XrTableCell178.Dpi = 254.0!
        Me.XrTableCell178.Name = "XrTableCell178"
        Me.XrTableCell178.Text = " "
        Me.XrTableCell178.Weight = 0.1953003634568323R
        '
        'XrTableCell179
        '
        Me.XrTableCell179.Dpi = 254.0!
        Me.XrTableCell179.Name = "XrTableCell179"
        Me.XrTableCell179.Text = " "
        Me.XrTableCell179.Weight = 0.19201744514683702R
        Me.XrTableCell179.WordWrap = False
        '
        'XrTableCell180
        '
        Me.XrTableCell180.Dpi = 254.0!
        Me.XrTableCell180.Name = "XrTableCell180"
        Me.XrTableCell180.Text = " "
        Me.XrTableCell180.Weight = 0.12966549362930635R
        Me.XrTableCell180.WordWrap = False
        '
        'XrTableCell181
        '
        Me.XrTableCell181.Dpi = 254.0!
        Me.XrTableCell181.Name = "XrTableCell181"
        Me.XrTableCell181.Text = " "
        Me.XrTableCell181.Weight = 0.2871685097775515R
        '
        'XrTableRow42
        '
        Me.XrTableRow42.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell442, Me.XrTableCell443, Me.XrTableCell444, Me.XrTableCell445, Me.XrTableCell446, Me.XrTableCell447, Me.XrTableCell448, Me.XrTableCell449, Me.XrTableCell450, Me.XrTableCell451, Me.XrTableCell452, Me.XrTableCell453, Me.XrTableCell454})
        Me.XrTableRow42.Dpi = 254.0!
        Me.XrTableRow42.Name = "XrTableRow42"
        Me.XrTableRow42.Weight = 0.14232781629208047R
        '
        'XrTableCell442
        '
        Me.XrTableCell442.Dpi = 254.0!
        Me.XrTableCell442.Name = "XrTableCell442"
        Me.XrTableCell442.Text = " "
        Me.XrTableCell442.Weight = 0.1674003141663088R
        Me.XrTableCell442.WordWrap = False
        '
        'XrTableCell443
        '
        Me.XrTableCell443.Dpi = 254.0!
        Me.XrTableCell443.Name = "XrTableCell443"
        Me.XrTableCell443.Text = " "
        Me.XrTableCell443.Weight = 0.21546091407478074R
        '
        'XrTableCell444
        '
        Me.XrTableCell444.Dpi = 254.0!
        Me.XrTableCell444.Name = "XrTableCell444"
        Me.XrTableCell444.Text = " "
        Me.XrTableCell444.Weight = 0.25065598478343964R
        '
        'XrTableCell445
        '
        Me.XrTableCell445.Dpi = 254.0!
        Me.XrTableCell445.Name = "XrTableCell445"
        Me.XrTableCell445.Text = " "
        Me.XrTableCell445.Weight = 0.6178283353262908R
        '
        'XrTableCell446
        '
        Me.XrTableCell446.Dpi = 254.0!
        Me.XrTableCell446.Name = "XrTableCell446"
        Me.XrTableCell446.Text = " "
        Me.XrTableCell446.Weight = 0.19530035982706473R
        '
        'XrTableCell447
        '
        Me.XrTableCell447.Dpi = 254.0!
        Me.XrTableCell447.Name = "XrTableCell447"
        Me.XrTableCell447.Text = " "
        Me.XrTableCell447.Weight = 0.19530035268089269R
        '
        'XrTableCell448
        '
        Me.XrTableCell448.Dpi = 254.0!
        Me.XrTableCell448.Name = "XrTableCell448"
        Me.XrTableCell448.Text = " "
        Me.XrTableCell448.Weight = 0.1953003661366468R
        Me.XrTableCell448.WordWrap = False
        '
        'XrTableCell449
        '
        Me.XrTableCell449.Dpi = 254.0!
        Me.XrTableCell449.Name = "XrTableCell449"
        Me.XrTableCell449.Text = " "
        Me.XrTableCell449.Weight = 0.19530036435010376R
        Me.XrTableCell449.WordWrap = False
        '
        'XrTableCell450
        '
        Me.XrTableCell450.Dpi = 254.0!
        Me.XrTableCell450.Name = "XrTableCell450"
        Me.XrTableCell450.Text = " "
        Me.XrTableCell450.Weight = 0.1953003634568323R
        Me.XrTableCell450.WordWrap = False
        '
        'XrTableCell451
        '
        Me.XrTableCell451.Dpi = 254.0!
        Me.XrTableCell451.Name = "XrTableCell451"
        Me.XrTableCell451.Text = " "
        Me.XrTableCell451.Weight = 0.1953003634568323R
        '
        'XrTableCell452
        '
        Me.XrTableCell452.Dpi = 254.0!
        Me.XrTableCell452.Name = "XrTableCell452"
        Me.XrTableCell452.Text = " "
        Me.XrTableCell452.Weight = 0.19201744514683702R
        Me.XrTableCell452.WordWrap = False
        '
        'XrTableCell453
        '
        Me.XrTableCell453.Dpi = 254.0!
        Me.XrTableCell453.Name = "XrTableCell453"
        Me.XrTableCell453.Text = " "
        Me.XrTableCell453.Weight = 0.12966549362930635R
        Me.XrTableCell453.WordWrap = False
        '
        'XrTableCell454
        '
        Me.XrTableCell454.Dpi = 254.0!
        Me.XrTableCell454.Name = "XrTableCell454"
        Me.XrTableCell454.Text = " "
        Me.XrTableCell454.Weight = 0.2871685097775515R
        '
        'XrTableRow45
        '
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell481, Me.XrTableCell482, Me.XrTableCell483, Me.XrTableCell484, Me.XrTableCell485, Me.XrTableCell486, Me.XrTableCell487, Me.XrTableCell488, Me.XrTableCell489, Me.XrTableCell490, Me.XrTableCell491, Me.XrTableCell492, Me.XrTableCell493})
        Me.XrTableRow45.Dpi = 254.0!
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.Weight = 0.14232781629208047R
        '
        'XrTableCell481
        '
        Me.XrTableCell481.Dpi = 254.0!
        Me.XrTableCell481.Name = "XrTableCell481"
        Me.XrTableCell481.Text = " "
        Me.XrTableCell481.Weight = 0.1674003141663088R
        Me.XrTableCell481.WordWrap = False
        '
        'XrTableCell482
        '
        Me.XrTableCell482.Dpi = 254.0!
        Me.XrTableCell482.Name = "XrTableCell482"
        Me.XrTableCell482.Text = " "
        Me.XrTableCell482.Weight = 0.21546091407478074R
        '
        'XrTableCell483
        '
        Me.XrTableCell483.Dpi = 254.0!
        Me.XrTableCell483.Name = "XrTableCell483"
        Me.XrTableCell483.Text = " "
        Me.XrTableCell483.Weight = 0.25065598478343964R
        '
        'XrTableCell484
        '
        Me.XrTableCell484.Dpi = 254.0!
        Me.XrTableCell484.Name = "XrTableCell484"
        Me.XrTableCell484.Text = " "
        Me.XrTableCell484.Weight = 0.6178283353262908R
        '
        'XrTableCell485
        '
        Me.XrTableCell485.Dpi = 254.0!
        Me.XrTableCell485.Name = "XrTableCell485"
        Me.XrTableCell485.Text = " "
        Me.XrTableCell485.Weight = 0.19530035982706473R
        '
        'XrTableCell486
        '
        Me.XrTableCell486.Dpi = 254.0!
        Me.XrTableCell486.Name = "XrTableCell486"
        Me.XrTableCell486.Text = " "
        Me.XrTableCell486.Weight = 0.19530035268089269R
        '
        'XrTableCell487
        '
        Me.XrTableCell487.Dpi = 254.0!
        Me.XrTableCell487.Name = "XrTableCell487"
        Me.XrTableCell487.Text = " "
        Me.XrTableCell487.Weight = 0.1953003661366468R
        Me.XrTableCell487.WordWrap = False
        '
        'XrTableCell488
        '
        Me.XrTableCell488.Dpi = 254.0!
        Me.XrTableCell488.Name = "XrTableCell488"
        Me.XrTableCell488.Text = " "
        Me.XrTableCell488.Weight = 0.19530036435010376R
        Me.XrTableCell488.WordWrap = False
        '
        'XrTableCell489
        '
        Me.XrTableCell489.Dpi = 254.0!
        Me.XrTableCell489.Name = "XrTableCell489"
        Me.XrTableCell489.Text = " "
        Me.XrTableCell489.Weight = 0.1953003634568323R
        Me.XrTableCell489.WordWrap = False
        '
        'XrTableCell490
        '
        Me.XrTableCell490.Dpi = 254.0!
        Me.XrTableCell490.Name = "XrTableCell490"
        Me.XrTableCell490.Text = " "
        Me.XrTableCell490.Weight = 0.1953003634568323R
        '
        'XrTableCell491
        '
        Me.XrTableCell491.Dpi = 254.0!
        Me.XrTableCell491.Name = "XrTableCell491"
        Me.XrTableCell491.Text = " "
        Me.XrTableCell491.Weight = 0.19201744514683702R
        Me.XrTableCell491.WordWrap = False
        '
        'XrTableCell492
        '
        Me.XrTableCell492.Dpi = 254.0!
        Me.XrTableCell492.Name = "XrTableCell492"
        Me.XrTableCell492.Text = " "
        Me.XrTableCell492.Weight = 0.12966549362930635R
        Me.XrTableCell492.WordWrap = False
        '
        'XrTableCell493
        '
        Me.XrTableCell493.Dpi = 254.0!
        Me.XrTableCell493.Name = "XrTableCell493"
        Me.XrTableCell493.Text = " "
        Me.XrTableCell493.Weight = 0.2871685097775515R
        '
        'XrTableRow44
        '
        Me.XrTableRow44.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell468, Me.XrTableCell469, Me.XrTableCell470, Me.XrTableCell471, Me.XrTableCell472, Me.XrTableCell473, Me.XrTableCell474, Me.XrTableCell475, Me.XrTableCell476, Me.XrTableCell477, Me.XrTableCell478, Me.XrTableCell479, Me.XrTableCell480})
        Me.XrTableRow44.Dpi = 254.0!
        Me.XrTableRow44.Name = "XrTableRow44"
        Me.XrTableRow44.Weight = 0.14232782081655998R
        '
        'XrTableCell468
        '
        Me.XrTableCell468.Dpi = 254.0!
        Me.XrTableCell468.Name = "XrTableCell468"
        Me.XrTableCell468.Text = " "
        Me.XrTableCell468.Weight = 0.1674003141663088R
        Me.XrTableCell468.WordWrap = False
        '
        'XrTableCell469
        '
        Me.XrTableCell469.Dpi = 254.0!
        Me.XrTableCell469.Name = "XrTableCell469"
        Me.XrTableCell469.Text = " "
        Me.XrTableCell469.Weight = 0.21546091407478074R
        '
        'XrTableCell470
        '
        Me.XrTableCell470.Dpi = 254.0!
        Me.XrTableCell470.Name = "XrTableCell470"
        Me.XrTableCell470.Text = " "
        Me.XrTableCell470.Weight = 0.25065598478343964R
        '
        'XrTableCell471
        '
        Me.XrTableCell471.Dpi = 254.0!
        Me.XrTableCell471.Name = "XrTableCell471"
        Me.XrTableCell471.Text = " "
        Me.XrTableCell471.Weight = 0.6178283353262908R
        '
        'XrTableCell472
        '
        Me.XrTableCell472.Dpi = 254.0!
        Me.XrTableCell472.Name = "XrTableCell472"
        Me.XrTableCell472.Text = " "
        Me.XrTableCell472.Weight = 0.19530035982706473R
        '
        'XrTableCell473
        '
        Me.XrTableCell473.Dpi = 254.0!
        Me.XrTableCell473.Name = "XrTableCell473"
        Me.XrTableCell473.Text = " "
        Me.XrTableCell473.Weight = 0.19530035268089269R
        '
        'XrTableCell474
        '
        Me.XrTableCell474.Dpi = 254.0!
        Me.XrTableCell474.Name = "XrTableCell474"
        Me.XrTableCell474.Text = " "
        Me.XrTableCell474.Weight = 0.1953003661366468R
        Me.XrTableCell474.WordWrap = False
        '
        'XrTableCell475
        '
        Me.XrTableCell475.Dpi = 254.0!
        Me.XrTableCell475.Name = "XrTableCell475"
        Me.XrTableCell475.Text = " "
        Me.XrTableCell475.Weight = 0.19530036435010376R
        Me.XrTableCell475.WordWrap = False
        '
        'XrTableCell476
        '
        Me.XrTableCell476.Dpi = 254.0!
        Me.XrTableCell476.Name = "XrTableCell476"
        Me.XrTableCell476.Text = " "
        Me.XrTableCell476.Weight = 0.1953003634568323R
        Me.XrTableCell476.WordWrap = False
        '
        'XrTableCell477
        '
        Me.XrTableCell477.Dpi = 254.0!
        Me.XrTableCell477.Name = "XrTableCell477"
        Me.XrTableCell477.Text = " "
        Me.XrTableCell477.Weight = 0.1953003634568323R
        '
        'XrTableCell478
        '
        Me.XrTableCell478.Dpi = 254.0!
        Me.XrTableCell478.Name = "XrTableCell478"
        Me.XrTableCell478.Text = " "
        Me.XrTableCell478.Weight = 0.19201744514683702R
        Me.XrTableCell478.WordWrap = False
        '
        'XrTableCell479
        '
        Me.XrTableCell479.Dpi = 254.0!
        Me.XrTableCell479.Name = "XrTableCell479"
        Me.XrTableCell479.Text = " "
        Me.XrTableCell479.Weight = 0.12966549362930635R
        Me.XrTableCell479.WordWrap = False
        '
        'XrTableCell480
        '
        Me.XrTableCell480.Dpi = 254.0!
        Me.XrTableCell480.Name = "XrTableCell480"
        Me.XrTableCell480.Text = " "
        Me.XrTableCell480.Weight = 0.2871685097775515R
        '
        'XrTableRow43
        '
        Me.XrTableRow43.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell455, Me.XrTableCell456, Me.XrTableCell457, Me.XrTableCell458, Me.XrTableCell459, Me.XrTableCell460, Me.XrTableCell461, Me.XrTableCell462, Me.XrTableCell463, Me.XrTableCell464, Me.XrTableCell465, Me.XrTableCell466, Me.XrTableCell467})
        Me.XrTableRow43.Dpi = 254.0!
        Me.XrTableRow43.Name = "XrTableRow43"
        Me.XrTableRow43.Weight = 0.14232782081656R
        '
        'XrTableCell455
        '
        Me.XrTableCell455.Dpi = 254.0!
        Me.XrTableCell455.Name = "XrTableCell455"
        Me.XrTableCell455.Text = " "
        Me.XrTableCell455.Weight = 0.1674003141663088R
        Me.XrTableCell455.WordWrap = False
        '
        'XrTableCell456
        '
        Me.XrTableCell456.Dpi = 254.0!
        Me.XrTableCell456.Name = "XrTableCell456"
        Me.XrTableCell456.Text = " "
        Me.XrTableCell456.Weight = 0.21546091407478074R
        '
        'XrTableCell457
        '
        Me.XrTableCell457.Dpi = 254.0!
        Me.XrTableCell457.Name = "XrTableCell457"
        Me.XrTableCell457.Text = " "
        Me.XrTableCell457.Weight = 0.25065598478343964R
        '
        'XrTableCell458
        '
        Me.XrTableCell458.Dpi = 254.0!
        Me.XrTableCell458.Name = "XrTableCell458"
        Me.XrTableCell458.Text = " "
        Me.XrTableCell458.Weight = 0.6178283353262908R
        '
        'XrTableCell459
        '
        Me.XrTableCell459.Dpi = 254.0!
        Me.XrTableCell459.Name = "XrTableCell459"
        Me.XrTableCell459.Text = " "
        Me.XrTableCell459.Weight = 0.19530035982706473R
        '
        'XrTableCell460
        '
        Me.XrTableCell460.Dpi = 254.0!
        Me.XrTableCell460.Name = "XrTableCell460"
        Me.XrTableCell460.Text = " "
        Me.XrTableCell460.Weight = 0.19530035268089269R
        '
        'XrTableCell461
        '
        Me.XrTableCell461.Dpi = 254.0!
        Me.XrTableCell461.Name = "XrTableCell461"
        Me.XrTableCell461.Text = " "
        Me.XrTableCell461.Weight = 0.1953003661366468R
        Me.XrTableCell461.WordWrap = False
        '
        'XrTableCell462
        '
        Me.XrTableCell462.Dpi = 254.0!
        Me.XrTableCell462.Name = "XrTableCell462"
        Me.XrTableCell462.Text = " "
        Me.XrTableCell462.Weight = 0.19530036435010376R
        Me.XrTableCell462.WordWrap = False
        '
        'XrTableCell463
        '
        Me.XrTableCell463.Dpi = 254.0!
        Me.XrTableCell463.Name = "XrTableCell463"
        Me.XrTableCell463.Text = " "
        Me.XrTableCell463.Weight = 0.1953003634568323R
        Me.XrTableCell463.WordWrap = False
        '
        'XrTableCell464
        '
        Me.XrTableCell464.Dpi = 254.0!
        Me.XrTableCell464.Name = "XrTableCell464"
        Me.XrTableCell464.Text = " "
        Me.XrTableCell464.Weight = 0.1953003634568323R
        '
        'XrTableCell465
        '
        Me.XrTableCell465.Dpi = 254.0!
        Me.XrTableCell465.Name = "XrTableCell465"
        Me.XrTableCell465.Text = " "
        Me.XrTableCell465.Weight = 0.19201744514683702R
        Me.XrTableCell465.WordWrap = False
        '
        'XrTableCell466
        '
        Me.XrTableCell466.Dpi = 254.0!
        Me.XrTableCell466.Name = "XrTableCell466"
        Me.XrTableCell466.Text = " "
        Me.XrTableCell466.Weight = 0.12966549362930635R
        Me.XrTableCell466.WordWrap = False
        '
        'XrTableCell467
        '
        Me.XrTableCell467.Dpi = 254.0!
        Me.XrTableCell467.Name = "XrTableCell467"
        Me.XrTableCell467.Text = " "
        Me.XrTableCell467.Weight = 0.2871685097775515R
        '
        'XrTableRow41
        '
        Me.XrTableRow41.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell429, Me.XrTableCell430, Me.XrTableCell431, Me.XrTableCell432, Me.XrTableCell433, Me.XrTableCell434, Me.XrTableCell435, Me.XrTableCell436, Me.XrTableCell437, Me.XrTableCell438, Me.XrTableCell439, Me.XrTableCell440, Me.XrTableCell441})
        Me.XrTableRow41.Dpi = 254.0!
        Me.XrTableRow41.Name = "XrTableRow41"
        Me.XrTableRow41.Weight = 0.14232782081655992R
        '
        'XrTableCell429
        '
        Me.XrTableCell429.Dpi = 254.0!
        Me.XrTableCell429.Name = "XrTableCell429"
        Me.XrTableCell429.Text = " "
        Me.XrTableCell429.Weight = 0.1674003141663088R
        Me.XrTableCell429.WordWrap = False
        '
        'XrTableCell430
        '
        Me.XrTableCell430.Dpi = 254.0!
        Me.XrTableCell430.Name = "XrTableCell430"
        Me.XrTableCell430.Text = " "
        Me.XrTableCell430.Weight = 0.21546091407478074R
        '
        'XrTableCell431
        '
        Me.XrTableCell431.Dpi = 254.0!
        Me.XrTableCell431.Name = "XrTableCell431"
        Me.XrTableCell431.Text = " "
        Me.XrTableCell431.Weight = 0.25065598478343964R
        '
        'XrTableCell432
        '
        Me.XrTableCell432.Dpi = 254.0!
        Me.XrTableCell432.Name = "XrTableCell432"
        Me.XrTableCell432.Text = " "
        Me.XrTableCell432.Weight = 0.6178283353262908R
        '
        'XrTableCell433
        '
        Me.XrTableCell433.Dpi = 254.0!
        Me.XrTableCell433.Name = "XrTableCell433"
        Me.XrTableCell433.Text = " "
        Me.XrTableCell433.Weight = 0.19530035982706473R
        '
        'XrTableCell434
        '
        Me.XrTableCell434.Dpi = 254.0!
        Me.XrTableCell434.Name = "XrTableCell434"
        Me.XrTableCell434.Text = " "
        Me.XrTableCell434.Weight = 0.19530035268089269R
        '
        'XrTableCell435
        '
        Me.XrTableCell435.Dpi = 254.0!
        Me.XrTableCell435.Name = "XrTableCell435"
        Me.XrTableCell435.Text = " "
        Me.XrTableCell435.Weight = 0.1953003661366468R
        Me.XrTableCell435.WordWrap = False
        '
        'XrTableCell436
        '
        Me.XrTableCell436.Dpi = 254.0!
        Me.XrTableCell436.Name = "XrTableCell436"
        Me.XrTableCell436.Text = " "
        Me.XrTableCell436.Weight = 0.19530036435010376R
        Me.XrTableCell436.WordWrap = False
        '
        'XrTableCell437
        '
        Me.XrTableCell437.Dpi = 254.0!
        Me.XrTableCell437.Name = "XrTableCell437"
        Me.XrTableCell437.Text = " "
        Me.XrTableCell437.Weight = 0.1953003634568323R
        Me.XrTableCell437.WordWrap = False
        '
        'XrTableCell438
        '
        Me.XrTableCell438.Dpi = 254.0!
        Me.XrTableCell438.Name = "XrTableCell438"
        Me.XrTableCell438.Text = " "
        Me.XrTableCell438.Weight = 0.1953003634568323R
        '
        'XrTableCell439
        '
        Me.XrTableCell439.Dpi = 254.0!
        Me.XrTableCell439.Name = "XrTableCell439"
        Me.XrTableCell439.Text = " "
        Me.XrTableCell439.Weight = 0.19201744514683702R
        Me.XrTableCell439.WordWrap = False
        '
        'XrTableCell440
        '
        Me.XrTableCell440.Dpi = 254.0!
        Me.XrTableCell440.Name = "XrTableCell440"
        Me.XrTableCell440.Text = " "
        Me.XrTableCell440.Weight = 0.12966549362930635R
        Me.XrTableCell440.WordWrap = False
        '
        'XrTableCell441
        '
        Me.XrTableCell441.Dpi = 254.0!
        Me.XrTableCell441.Name = "XrTableCell441"
        Me.XrTableCell441.Text = " "
        Me.XrTableCell441.Weight = 0.2871685097775515R
        '
        'XrTableRow40
        '
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell416, Me.XrTableCell417, Me.XrTableCell418, Me.XrTableCell419, Me.XrTableCell420, Me.XrTableCell421, Me.XrTableCell422, Me.XrTableCell423, Me.XrTableCell424, Me.XrTableCell425, Me.XrTableCell426, Me.XrTableCell427, Me.XrTableCell428})
        Me.XrTableRow40.Dpi = 254.0!
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.Weight = 0.1423278208165601R
        '
        'XrTableCell416
        '
        Me.XrTableCell416.Dpi = 254.0!
        Me.XrTableCell416.Name = "XrTableCell416"
        Me.XrTableCell416.Text = " "
        Me.XrTableCell416.Weight = 0.1674003141663088R
        Me.XrTableCell416.WordWrap = False
        '
        'XrTableCell417
        '
        Me.XrTableCell417.Dpi = 254.0!
        Me.XrTableCell417.Name = "XrTableCell417"
        Me.XrTableCell417.Text = " "
        Me.XrTableCell417.Weight = 0.21546091407478074R
        '
        'XrTableCell418
        '
        Me.XrTableCell418.Dpi = 254.0!
        Me.XrTableCell418.Name = "XrTableCell418"
        Me.XrTableCell418.Text = " "
        Me.XrTableCell418.Weight = 0.25065598478343964R
        '
        'XrTableCell419
        '
        Me.XrTableCell419.Dpi = 254.0!
        Me.XrTableCell419.Name = "XrTableCell419"
        Me.XrTableCell419.Text = " "
        Me.XrTableCell419.Weight = 0.6178283353262908R
        '
        'XrTableCell420
        '
        Me.XrTableCell420.Dpi = 254.0!
        Me.XrTableCell420.Name = "XrTableCell420"
        Me.XrTableCell420.Text = " "
        Me.XrTableCell420.Weight = 0.19530035982706473R
        '
        'XrTableCell421
        '
        Me.XrTableCell421.Dpi = 254.0!
        Me.XrTableCell421.Name = "XrTableCell421"
        Me.XrTableCell421.Text = " "
        Me.XrTableCell421.Weight = 0.19530035268089269R
        '
        'XrTableCell422
        '
        Me.XrTableCell422.Dpi = 254.0!
        Me.XrTableCell422.Name = "XrTableCell422"
        Me.XrTableCell422.Text = " "
        Me.XrTableCell422.Weight = 0.1953003661366468R
        Me.XrTableCell422.WordWrap = False
        '
        'XrTableCell423
        '
        Me.XrTableCell423.Dpi = 254.0!
        Me.XrTableCell423.Name = "XrTableCell423"
        Me.XrTableCell423.Text = " "
        Me.XrTableCell423.Weight = 0.19530036435010376R
        Me.XrTableCell423.WordWrap = False
        '
        'XrTableCell424
        '
        Me.XrTableCell424.Dpi = 254.0!
        Me.XrTableCell424.Name = "XrTableCell424"
        Me.XrTableCell424.Text = " "
        Me.XrTableCell424.Weight = 0.1953003634568323R
        Me.XrTableCell424.WordWrap = False
        '
        'XrTableCell425
        '
        Me.XrTableCell425.Dpi = 254.0!
        Me.XrTableCell425.Name = "XrTableCell425"
        Me.XrTableCell425.Text = " "
        Me.XrTableCell425.Weight = 0.1953003634568323R
        '
        'XrTableCell426
        '
        Me.XrTableCell426.Dpi = 254.0!
        Me.XrTableCell426.Name = "XrTableCell426"
        Me.XrTableCell426.Text = " "
        Me.XrTableCell426.Weight = 0.19201744514683702R
        Me.XrTableCell426.WordWrap = False
        '
        'XrTableCell427
        '
        Me.XrTableCell427.Dpi = 254.0!
        Me.XrTableCell427.Name = "XrTableCell427"
        Me.XrTableCell427.Text = " "
        Me.XrTableCell427.Weight = 0.12966549362930635R
        Me.XrTableCell427.WordWrap = False
        '
        'XrTableCell428
        '
        Me.XrTableCell428.Dpi = 254.0!
        Me.XrTableCell428.Name = "XrTableCell428"
        Me.XrTableCell428.Text = " "
        Me.XrTableCell428.Weight = 0.2871685097775515R
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell403, Me.XrTableCell404, Me.XrTableCell405, Me.XrTableCell406, Me.XrTableCell407, Me.XrTableCell408, Me.XrTableCell409, Me.XrTableCell410, Me.XrTableCell411, Me.XrTableCell412, Me.XrTableCell413, Me.XrTableCell414, Me.XrTableCell415})
        Me.XrTableRow39.Dpi = 254.0!
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.Weight = 0.14232781176760084R
        '
        'XrTableCell403
        '
        Me.XrTableCell403.Dpi = 254.0!
        Me.XrTableCell403.Name = "XrTableCell403"
        Me.XrTableCell403.Text = " "
        Me.XrTableCell403.Weight = 0.1674003141663088R
        Me.XrTableCell403.WordWrap = False
        '
        'XrTableCell404
        '
        Me.XrTableCell404.Dpi = 254.0!
        Me.XrTableCell404.Name = "XrTableCell404"
        Me.XrTableCell404.Text = " "
        Me.XrTableCell404.Weight = 0.21546091407478074R
        '
        'XrTableCell405
        '
        Me.XrTableCell405.Dpi = 254.0!
        Me.XrTableCell405.Name = "XrTableCell405"
        Me.XrTableCell405.Text = " "
        Me.XrTableCell405.Weight = 0.25065598478343964R
        '
        'XrTableCell406
        '
        Me.XrTableCell406.Dpi = 254.0!
        Me.XrTableCell406.Name = "XrTableCell406"
        Me.XrTableCell406.Text = " "
        Me.XrTableCell406.Weight = 0.6178283353262908R
        '
        'XrTableCell407
        '
        Me.XrTableCell407.Dpi = 254.0!
        Me.XrTableCell407.Name = "XrTableCell407"
        Me.XrTableCell407.Text = " "
        Me.XrTableCell407.Weight = 0.19530035982706473R
        '
        'XrTableCell408
        '
        Me.XrTableCell408.Dpi = 254.0!
        Me.XrTableCell408.Name = "XrTableCell408"
        Me.XrTableCell408.Text = " "
        Me.XrTableCell408.Weight = 0.19530035268089269R
        '
        'XrTableCell409
        '
        Me.XrTableCell409.Dpi = 254.0!
        Me.XrTableCell409.Name = "XrTableCell409"
        Me.XrTableCell409.Text = " "
        Me.XrTableCell409.Weight = 0.1953003661366468R
        Me.XrTableCell409.WordWrap = False
        '
        'XrTableCell410
        '
        Me.XrTableCell410.Dpi = 254.0!
        Me.XrTableCell410.Name = "XrTableCell410"
        Me.XrTableCell410.Text = " "
        Me.XrTableCell410.Weight = 0.19530036435010376R
        Me.XrTableCell410.WordWrap = False
        '
        'XrTableCell411
        '
        Me.XrTableCell411.Dpi = 254.0!
        Me.XrTableCell411.Name = "XrTableCell411"
        Me.XrTableCell411.Text = " "
        Me.XrTableCell411.Weight = 0.1953003634568323R
        Me.XrTableCell411.WordWrap = False
        '
        'XrTableCell412
        '
        Me.XrTableCell412.Dpi = 254.0!
        Me.XrTableCell412.Name = "XrTableCell412"
        Me.XrTableCell412.Text = " "
        Me.XrTableCell412.Weight = 0.1953003634568323R
        '
        'XrTableCell413
        '
        Me.XrTableCell413.Dpi = 254.0!
        Me.XrTableCell413.Name = "XrTableCell413"
        Me.XrTableCell413.Text = " "
        Me.XrTableCell413.Weight = 0.19201744514683702R
        Me.XrTableCell413.WordWrap = False
        '
        'XrTableCell414
        '
        Me.XrTableCell414.Dpi = 254.0!
        Me.XrTableCell414.Name = "XrTableCell414"
        Me.XrTableCell414.Text = " "
        Me.XrTableCell414.Weight = 0.12966549362930635R
        Me.XrTableCell414.WordWrap = False
        '
        'XrTableCell415
        '
        Me.XrTableCell415.Dpi = 254.0!
        Me.XrTableCell415.Name = "XrTableCell415"
        Me.XrTableCell415.Text = " "
        Me.XrTableCell415.Weight = 0.2871685097775515R
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell390, Me.XrTableCell391, Me.XrTableCell392, Me.XrTableCell393, Me.XrTableCell394, Me.XrTableCell395, Me.XrTableCell396, Me.XrTableCell397, Me.XrTableCell398, Me.XrTableCell399, Me.XrTableCell400, Me.XrTableCell401, Me.XrTableCell402})
        Me.XrTableRow38.Dpi = 254.0!
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Weight = 0.1423278208165602R
        '
        'XrTableCell390
        '
        Me.XrTableCell390.Dpi = 254.0!
        Me.XrTableCell390.Name = "XrTableCell390"
        Me.XrTableCell390.Text = " "
        Me.XrTableCell390.Weight = 0.1674003141663088R
        Me.XrTableCell390.WordWrap = False
        '
        'XrTableCell391
        '
        Me.XrTableCell391.Dpi = 254.0!
        Me.XrTableCell391.Name = "XrTableCell391"
        Me.XrTableCell391.Text = " "
        Me.XrTableCell391.Weight = 0.21546091407478074R
        '
        'XrTableCell392
        '
        Me.XrTableCell392.Dpi = 254.0!
        Me.XrTableCell392.Name = "XrTableCell392"
        Me.XrTableCell392.Text = " "
        Me.XrTableCell392.Weight = 0.25065598478343964R
        '
        'XrTableCell393
        '
        Me.XrTableCell393.Dpi = 254.0!
        Me.XrTableCell393.Name = "XrTableCell393"
        Me.XrTableCell393.Text = " "
        Me.XrTableCell393.Weight = 0.6178283353262908R
        '
        'XrTableCell394
        '
        Me.XrTableCell394.Dpi = 254.0!
        Me.XrTableCell394.Name = "XrTableCell394"
        Me.XrTableCell394.Text = " "
        Me.XrTableCell394.Weight = 0.19530035982706473R
        '
        'XrTableCell395
        '
        Me.XrTableCell395.Dpi = 254.0!
        Me.XrTableCell395.Name = "XrTableCell395"
        Me.XrTableCell395.Text = " "
        Me.XrTableCell395.Weight = 0.19530035268089269R
        '
        'XrTableCell396
        '
        Me.XrTableCell396.Dpi = 254.0!
        Me.XrTableCell396.Name = "XrTableCell396"
        Me.XrTableCell396.Text = " "
        Me.XrTableCell396.Weight = 0.1953003661366468R
        Me.XrTableCell396.WordWrap = False
        '
        'XrTableCell397
        '
        Me.XrTableCell397.Dpi = 254.0!
        Me.XrTableCell397.Name = "XrTableCell397"
        Me.XrTableCell397.Text = " "
        Me.XrTableCell397.Weight = 0.19530036435010376R
        Me.XrTableCell397.WordWrap = False
        '
        'XrTableCell398
        '
        Me.XrTableCell398.Dpi = 254.0!
        Me.XrTableCell398.Name = "XrTableCell398"
        Me.XrTableCell398.Text = " "
        Me.XrTableCell398.Weight = 0.1953003634568323R
        Me.XrTableCell398.WordWrap = False
        '
        'XrTableCell399
        '
        Me.XrTableCell399.Dpi = 254.0!
        Me.XrTableCell399.Name = "XrTableCell399"
        Me.XrTableCell399.Text = " "
        Me.XrTableCell399.Weight = 0.1953003634568323R
        '
        'XrTableCell400
        '
        Me.XrTableCell400.Dpi = 254.0!
        Me.XrTableCell400.Name = "XrTableCell400"
        Me.XrTableCell400.Text = " "
        Me.XrTableCell400.Weight = 0.19201744514683702R
        Me.XrTableCell400.WordWrap = False
        '
        'XrTableCell401
        '
        Me.XrTableCell401.Dpi = 254.0!
        Me.XrTableCell401.Name = "XrTableCell401"
        Me.XrTableCell401.Text = " "
        Me.XrTableCell401.Weight = 0.12966549362930635R
        Me.XrTableCell401.WordWrap = False
        '
        'XrTableCell402
        '
        Me.XrTableCell402.Dpi = 254.0!
        Me.XrTableCell402.Name = "XrTableCell402"
        Me.XrTableCell402.Text = " "
        Me.XrTableCell402.Weight = 0.2871685097775515R
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell377, Me.XrTableCell378, Me.XrTableCell379, Me.XrTableCell380, Me.XrTableCell381, Me.XrTableCell382, Me.XrTableCell383, Me.XrTableCell384, Me.XrTableCell385, Me.XrTableCell386, Me.XrTableCell387, Me.XrTableCell388, Me.XrTableCell389})
        Me.XrTableRow37.Dpi = 254.0!
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.Weight = 0.14232782081655984R
        '
        'XrTableCell377
        '
        Me.XrTableCell377.Dpi = 254.0!
        Me.XrTableCell377.Name = "XrTableCell377"
        Me.XrTableCell377.Text = " "
        Me.XrTableCell377.Weight = 0.1674003141663088R
        Me.XrTableCell377.WordWrap = False
        '
        'XrTableCell378
        '
        Me.XrTableCell378.Dpi = 254.0!
        Me.XrTableCell378.Name = "XrTableCell378"
        Me.XrTableCell378.Text = " "
        Me.XrTableCell378.Weight = 0.21546091407478074R
        '
        'XrTableCell379
        '
        Me.XrTableCell379.Dpi = 254.0!
        Me.XrTableCell379.Name = "XrTableCell379"
        Me.XrTableCell379.Text = " "
        Me.XrTableCell379.Weight = 0.25065598478343964R
        '
        'XrTableCell380
        '
        Me.XrTableCell380.Dpi = 254.0!
        Me.XrTableCell380.Name = "XrTableCell380"
        Me.XrTableCell380.Text = " "
        Me.XrTableCell380.Weight = 0.6178283353262908R
        '
        'XrTableCell381
        '
        Me.XrTableCell381.Dpi = 254.0!
        Me.XrTableCell381.Name = "XrTableCell381"
        Me.XrTableCell381.Text = " "
        Me.XrTableCell381.Weight = 0.19530035982706473R
        '
        'XrTableCell382
        '
        Me.XrTableCell382.Dpi = 254.0!
        Me.XrTableCell382.Name = "XrTableCell382"
        Me.XrTableCell382.Text = " "
        Me.XrTableCell382.Weight = 0.19530035268089269R
        '
        'XrTableCell383
        '
        Me.XrTableCell383.Dpi = 254.0!
        Me.XrTableCell383.Name = "XrTableCell383"
        Me.XrTableCell383.Text = " "
        Me.XrTableCell383.Weight = 0.1953003661366468R
        Me.XrTableCell383.WordWrap = False
        '
        'XrTableCell384
        '
        Me.XrTableCell384.Dpi = 254.0!
        Me.XrTableCell384.Name = "XrTableCell384"
        Me.XrTableCell384.Text = " "
        Me.XrTableCell384.Weight = 0.19530036435010376R
        Me.XrTableCell384.WordWrap = False
        '
        'XrTableCell385
        '
        Me.XrTableCell385.Dpi = 254.0!
        Me.XrTableCell385.Name = "XrTableCell385"
        Me.XrTableCell385.Text = " "
        Me.XrTableCell385.Weight = 0.1953003634568323R
        Me.XrTableCell385.WordWrap = False
        '
        'XrTableCell386
        '
        Me.XrTableCell386.Dpi = 254.0!
        Me.XrTableCell386.Name = "XrTableCell386"
        Me.XrTableCell386.Text = " "
        Me.XrTableCell386.Weight = 0.1953003634568323R
        '
        'XrTableCell387
        '
        Me.XrTableCell387.Dpi = 254.0!
        Me.XrTableCell387.Name = "XrTableCell387"
        Me.XrTableCell387.Text = " "
        Me.XrTableCell387.Weight = 0.19201744514683702R
        Me.XrTableCell387.WordWrap = False
        '
        'XrTableCell388
        '
        Me.XrTableCell388.Dpi = 254.0!
        Me.XrTableCell388.Name = "XrTableCell388"
        Me.XrTableCell388.Text = " "
        Me.XrTableCell388.Weight = 0.12966549362930635R
        Me.XrTableCell388.WordWrap = False
        '
        'XrTableCell389
        '
        Me.XrTableCell389.Dpi = 254.0!
        Me.XrTableCell389.Name = "XrTableCell389"
        Me.XrTableCell389.Text = " "
        Me.XrTableCell389.Weight = 0.2871685097775515R
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell364, Me.XrTableCell365, Me.XrTableCell366, Me.XrTableCell367, Me.XrTableCell368, Me.XrTableCell369, Me.XrTableCell370, Me.XrTableCell371, Me.XrTableCell372, Me.XrTableCell373, Me.XrTableCell374, Me.XrTableCell375, Me.XrTableCell376})
        Me.XrTableRow36.Dpi = 254.0!
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Weight = 0.14232782081656015R
        '
        'XrTableCell364
        '
        Me.XrTableCell364.Dpi = 254.0!
        Me.XrTableCell364.Name = "XrTableCell364"
        Me.XrTableCell364.Text = " "
        Me.XrTableCell364.Weight = 0.1674003141663088R
        Me.XrTableCell364.WordWrap = False
        '
        'XrTableCell365
        '
        Me.XrTableCell365.Dpi = 254.0!
        Me.XrTableCell365.Name = "XrTableCell365"
        Me.XrTableCell365.Text = " "
        Me.XrTableCell365.Weight = 0.21546091407478074R
        '
        'XrTableCell366
        '
        Me.XrTableCell366.Dpi = 254.0!
        Me.XrTableCell366.Name = "XrTableCell366"
        Me.XrTableCell366.Text = " "
        Me.XrTableCell366.Weight = 0.25065598478343964R
        '
        'XrTableCell367
        '
        Me.XrTableCell367.Dpi = 254.0!
        Me.XrTableCell367.Name = "XrTableCell367"
        Me.XrTableCell367.Text = " "
        Me.XrTableCell367.Weight = 0.6178283353262908R
        '
        'XrTableCell368
        '
        Me.XrTableCell368.Dpi = 254.0!
        Me.XrTableCell368.Name = "XrTableCell368"
        Me.XrTableCell368.Text = " "
        Me.XrTableCell368.Weight = 0.19530035982706473R
        '
        'XrTableCell369
        '
        Me.XrTableCell369.Dpi = 254.0!
        Me.XrTableCell369.Name = "XrTableCell369"
        Me.XrTableCell369.Text = " "
        Me.XrTableCell369.Weight = 0.19530035268089269R
        '
        'XrTableCell370
        '
        Me.XrTableCell370.Dpi = 254.0!
        Me.XrTableCell370.Name = "XrTableCell370"
        Me.XrTableCell370.Text = " "
        Me.XrTableCell370.Weight = 0.1953003661366468R
        Me.XrTableCell370.WordWrap = False
        '
        'XrTableCell371
        '
        Me.XrTableCell371.Dpi = 254.0!
    End Sub
End Class
