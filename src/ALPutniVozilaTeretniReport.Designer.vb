Partial Class ALPutniVozilaTeretniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell130 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell131 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell150 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell152 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell153 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell124 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell132 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell129 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell134 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell126 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell135 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow55 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell513 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow56 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell514 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell515 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell516 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow53 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell509 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow54 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell510 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell511 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell512 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow51 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell133 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow52 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell136 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell507 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell508 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow49 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell125 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow50 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell128 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell137 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell139 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell140 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell141 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell127 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell147 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell138 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell521 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell522 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell142 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell520 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell148 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell149 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell519 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell151 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell154 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell155 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell518 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell143 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell144 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell517 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell145 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell146 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell156 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell157 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell158 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell159 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell160 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell161 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell162 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell163 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell164 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell165 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell166 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell167 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell168 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell169 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell170 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell171 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell172 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell173 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell174 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell175 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell176 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell177 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell178 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell179 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell180 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell181 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell182 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell183 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell184 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell185 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell186 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell187 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell188 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell189 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell190 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell191 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell192 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell193 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell352 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell353 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell354 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell355 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell356 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell357 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell358 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell359 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell360 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell361 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell362 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell363 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell364 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell365 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell366 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell367 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell368 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell369 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell370 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell333 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell334 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell335 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell336 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell337 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell338 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell339 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell340 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell341 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell342 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell343 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell344 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell345 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell346 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell347 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell348 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell349 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell350 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell351 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell314 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell315 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell316 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell317 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell318 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell319 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell320 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell321 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell322 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell323 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell324 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell325 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell326 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell327 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell328 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell329 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell330 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell331 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell332 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell289 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell290 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell291 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell292 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell293 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell294 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell295 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell296 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell297 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell298 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell299 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell301 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell302 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell308 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell309 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell310 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell311 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell312 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell313 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell270 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell271 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell272 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell273 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell274 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell275 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell276 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell277 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell278 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell279 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell280 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell281 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell282 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell283 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell284 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell285 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell286 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell287 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell288 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell251 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell252 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell253 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell254 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell255 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell256 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell257 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell258 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell259 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell260 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell261 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell262 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell263 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell264 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell265 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell266 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell267 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell268 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell269 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell232 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell233 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell234 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell235 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell236 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell237 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell238 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell239 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell240 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell241 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell242 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell243 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell244 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell245 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell246 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell247 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell248 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell249 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell250 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell213 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell214 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell215 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell216 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell217 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell218 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell219 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell220 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell221 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell222 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell223 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell224 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell225 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell226 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell227 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell228 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell229 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell230 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell231 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell194 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell195 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell196 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell197 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell198 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell199 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell200 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell201 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell202 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell203 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell204 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell205 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell206 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell207 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell208 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell209 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell210 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell211 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell212 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell371 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell372 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell373 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell374 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell375 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell376 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell377 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell378 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell379 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell380 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell381 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell382 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell383 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell384 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell385 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell386 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell387 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell388 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell389 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell396 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell397 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell398 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell399 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell400 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell401 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell402 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell403 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell404 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell405 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell406 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell407 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell408 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell415 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell416 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell417 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell418 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell421 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell424 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell427 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell83 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell85 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell86 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell87 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell89 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell90 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell91 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell92 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell93 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell94 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell95 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell96 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell97 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell98 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell99 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell100 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell101 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell104 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell107 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell109 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell110 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell118 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell119 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell120 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell121 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell122 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell123 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell502 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell497 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell503 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell498 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow46 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell504 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell499 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell300 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell303 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell304 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow48 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell505 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell500 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell494 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell495 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell496 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow47 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell506 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell501 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell305 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell306 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell307 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirmaGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOTP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PIzvjestaji1 = New LineWin.PIzvjestaji()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel40, Me.XrLabel39, Me.XrLabel42, Me.XrLabel41, Me.XrLabel36, Me.XrLabel35, Me.XrLabel38, Me.XrLabel37, Me.XrLabel34, Me.XrLabel33, Me.XrLabel32, Me.XrLabel31, Me.XrLabel4, Me.XrTable3, Me.XrLine8, Me.XrLine9, Me.XrLine6, Me.XrLine7, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrTable2, Me.XrLabel26, Me.XrLabel25, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLine5, Me.XrLine4, Me.XrLine3, Me.XrLine2, Me.XrTable1, Me.XrLabel21, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLine1, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.txtMojaFirmaGrad, Me.XrLabel3, Me.txtMojaFirma, Me.lbl2, Me.XrLabel2, Me.XrLabel1, Me.lblOTP, Me.XrLabel30})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Detail.HeightF = 3821.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel40
        '
        Me.XrLabel40.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel40.CanGrow = False
        Me.XrLabel40.Dpi = 254.0!
        Me.XrLabel40.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(2216.407!, 1050.0!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(525.4326!, 40.0!)
        Me.XrLabel40.StylePriority.UseBorders = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel40.WordWrap = False
        '
        'XrLabel39
        '
        Me.XrLabel39.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel39.CanGrow = False
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_PUTNIK2")})
        Me.XrLabel39.Dpi = 254.0!
        Me.XrLabel39.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(2216.407!, 975.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(525.4326!, 40.00006!)
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UsePadding = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = "XrLabel39"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel39.WordWrap = False
        '
        'XrLabel42
        '
        Me.XrLabel42.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel42.CanGrow = False
        Me.XrLabel42.Dpi = 254.0!
        Me.XrLabel42.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(2216.407!, 1125.0!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(525.4329!, 40.0!)
        Me.XrLabel42.StylePriority.UseBorders = False
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel42.WordWrap = False
        '
        'XrLabel41
        '
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.Dpi = 254.0!
        Me.XrLabel41.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(2162.735!, 1125.0!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(53.67175!, 40.00012!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        Me.XrLabel41.Text = "4."
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel41.WordWrap = False
        '
        'XrLabel36
        '
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.Dpi = 254.0!
        Me.XrLabel36.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(2162.735!, 975.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(53.67175!, 40.0!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "2."
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel36.WordWrap = False
        '
        'XrLabel35
        '
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.Dpi = 254.0!
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(2162.735!, 900.0001!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(53.67188!, 40.00006!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "1."
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel35.WordWrap = False
        '
        'XrLabel38
        '
        Me.XrLabel38.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_PUTNIK")})
        Me.XrLabel38.Dpi = 254.0!
        Me.XrLabel38.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(2216.407!, 900.0!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(525.4329!, 39.99988!)
        Me.XrLabel38.StylePriority.UseBorders = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UsePadding = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "XrLabel38"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel38.WordWrap = False
        '
        'XrLabel37
        '
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.Dpi = 254.0!
        Me.XrLabel37.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(2162.735!, 1050.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(53.67175!, 40.00012!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "3."
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel37.WordWrap = False
        '
        'XrLabel34
        '
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.Dpi = 254.0!
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 1125.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(530.1082!, 40.0!)
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel34.WordWrap = False
        '
        'XrLabel33
        '
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 1125.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(53.67175!, 40.00012!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "4."
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel33.WordWrap = False
        '
        'XrLabel32
        '
        Me.XrLabel32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel32.CanGrow = False
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(2162.735!, 828.1458!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(579.104!, 50.00006!)
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell130 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell131 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell150 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell152 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell153 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell124 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell132 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell129 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell134 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell126 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell135 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable10 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow55 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell513 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow56 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell514 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell515 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell516 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable9 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow53 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell509 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow54 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell510 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell511 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell512 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow51 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell133 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow52 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell136 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell507 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell508 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow49 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell125 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow50 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell128 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell137 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell139 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell140 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell141 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell127 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell147 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell138 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell521 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell522 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell142 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell520 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell148 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell149 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell519 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell151 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell154 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell155 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell518 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell143 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell144 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell517 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell145 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell146 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell156 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell157 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell158 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell159 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell160 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell161 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell162 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell163 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell164 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell165 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell166 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell167 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell168 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell169 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell170 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell171 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell172 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell173 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell174 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow21 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell175 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell176 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell177 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell178 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell179 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell180 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell181 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell182 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell183 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell184 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell185 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell186 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell187 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell188 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell189 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell190 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell191 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell192 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell193 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow30 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell352 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell353 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell354 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell355 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell356 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell357 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell358 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell359 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell360 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell361 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell362 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell363 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell364 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell365 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell366 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell367 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell368 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell369 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell370 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow29 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell333 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell334 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell335 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell336 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell337 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell338 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell339 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell340 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell341 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell342 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell343 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell344 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell345 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell346 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell347 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell348 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell349 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell350 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell351 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow28 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell314 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell315 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell316 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell317 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell318 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell319 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell320 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell321 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell322 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell323 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell324 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell325 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell326 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell327 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell328 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell329 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell330 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell331 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell332 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow27 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell289 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell290 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell291 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell292 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell293 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell294 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell295 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell296 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell297 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell298 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell299 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell301 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell302 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell308 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell309 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell310 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell311 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell312 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell313 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow26 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell270 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell271 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell272 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell273 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell274 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell275 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell276 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell277 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell278 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell279 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell280 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell281 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell282 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell283 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell284 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell285 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell286 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell287 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell288 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow25 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell251 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell252 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell253 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell254 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell255 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell256 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell257 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell258 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell259 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell260 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell261 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell262 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell263 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell264 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell265 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell266 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell267 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell268 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell269 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow24 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell232 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell233 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell234 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell235 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell236 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell237 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell238 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell239 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell240 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell241 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell242 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell243 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell244 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell245 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell246 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell247 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell248 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell249 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell250 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell213 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell214 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell215 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell216 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell217 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell218 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell219 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell220 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell221 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell222 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell223 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell224 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell225 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell226 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell227 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell228 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell229 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell230 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell231 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell194 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell195 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell196 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell197 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell198 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell199 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell200 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell201 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell202 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell203 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell204 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell205 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell206 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell207 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell208 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell209 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell210 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell211 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell212 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow31 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell371 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell372 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell373 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell374 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell375 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell376 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell377 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell378 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell379 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell380 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell381 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell382 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell383 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell384 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell385 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell386 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell387 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell388 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell389 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow32 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell396 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell397 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell398 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell399 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell400 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell401 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell402 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell403 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell404 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell405 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell406 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell407 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell408 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow33 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell415 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell416 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell417 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell418 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell421 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell424 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell427 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell51 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell55 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell59 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell62 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell63 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell65 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell67 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell70 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell71 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell72 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell73 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell76 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell80 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell81 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell82 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell83 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell84 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell85 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell86 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell87 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell88 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell89 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell90 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell91 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell92 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell93 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell94 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell95 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell96 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell97 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell98 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell99 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell100 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell101 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell102 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell103 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell104 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell105 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell106 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell107 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell108 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell109 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell110 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell111 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell112 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell113 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell114 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell115 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell116 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell117 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell118 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell119 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell120 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell121 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell122 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell123 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell502 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell497 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell503 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell498 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow46 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell504 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell499 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell300 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell303 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell304 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow48 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell505 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell500 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell494 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell495 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell496 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow47 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell506 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell501 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell305 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell306 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell307 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMojaFirmaGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOTP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PIzvjestaji1 As LineWin.PIzvjestaji
End Class
