' Builds a fixed, printable payroll form as a DevExpress XtraReport whose labels tile into a ruled
' grid of numbered rows, sections V and VI, and a closing signature row. InitializeComponent
' creates the margin, detail, page-footer and group bands, the labels and a LineWin.PlateDataSet
' instance, then calls BeginInit on the data set and on the report before setting any property. It
' adds the form labels to the Detail band in one AddRange call and gives each label its borders,
' font, location, size and either static text or a value format. A few value cells get expression
' bindings evaluated at BeforePrint against the current record's fields. Every label configured
' here has CanGrow set to False, so long text cannot stretch a row and break the alignment of the
' grid. After XrLabel201 receives its first two settings, setup continues in
' InitializeComponentPart2 through InitializeComponentPart7, called in that order.
Partial Public Class PLPojedninacniRS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel233 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel232 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel231 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel230 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel229 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel228 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel226 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel211 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel212 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel213 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel214 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel215 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel216 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel217 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel218 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel219 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel220 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel221 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel222 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel223 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel224 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel225 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel206 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel207 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel208 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel209 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel210 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel201 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel202 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel203 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel204 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel205 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel196 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel197 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel198 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel199 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel200 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel176 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel177 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel178 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel179 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel180 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel181 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel182 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel183 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel184 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel185 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel186 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel187 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel188 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel189 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel190 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel191 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel192 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel193 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel194 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel195 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel171 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel172 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel173 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel174 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel175 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel166 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel167 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel168 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel169 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel170 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel146 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel147 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel148 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel149 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel150 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel151 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel152 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel153 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel154 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel155 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel156 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel157 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel158 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel159 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel160 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel161 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel162 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel163 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel164 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel165 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel141 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel142 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel143 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel144 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel145 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel106 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel107 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel108 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel109 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel110 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel111 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel112 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel113 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel114 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel115 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel116 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel117 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel118 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel119 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel120 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel121 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel122 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel123 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel124 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel125 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel126 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel127 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel128 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel129 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel130 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel131 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel132 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel133 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel134 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel135 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel136 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel137 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel138 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel139 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel140 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel101 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel102 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel103 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel104 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel105 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel97 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel98 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel99 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel100 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel93 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel94 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel95 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel96 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel89 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel90 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel91 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel92 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel86 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel87 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel88 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel85 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel84 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel83 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel82 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel81 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel76 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel77 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel78 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel79 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel80 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel71 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel72 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel73 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel74 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel75 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel66 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel68 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel69 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel70 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDoDana = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtOdDana = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirma1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirma0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PlateDataSet1 = New LineWin.PlateDataSet()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel48, Me.XrLabel49, Me.XrLabel233, Me.XrLabel232, Me.XrLabel231, Me.XrLabel230, Me.XrLabel229, Me.XrLabel228, Me.XrLabel226, Me.XrLabel211, Me.XrLabel212, Me.XrLabel213, Me.XrLabel214, Me.XrLabel215, Me.XrLabel216, Me.XrLabel217, Me.XrLabel218, Me.XrLabel219, Me.XrLabel220, Me.XrLabel221, Me.XrLabel222, Me.XrLabel223, Me.XrLabel224, Me.XrLabel225, Me.XrLabel206, Me.XrLabel207, Me.XrLabel208, Me.XrLabel209, Me.XrLabel210, Me.XrLabel201, Me.XrLabel202, Me.XrLabel203, Me.XrLabel204, Me.XrLabel205, Me.XrLabel196, Me.XrLabel197, Me.XrLabel198, Me.XrLabel199, Me.XrLabel200, Me.XrLabel176, Me.XrLabel177, Me.XrLabel178, Me.XrLabel179, Me.XrLabel180, Me.XrLabel181, Me.XrLabel182, Me.XrLabel183, Me.XrLabel184, Me.XrLabel185, Me.XrLabel186, Me.XrLabel187, Me.XrLabel188, Me.XrLabel189, Me.XrLabel190, Me.XrLabel191, Me.XrLabel192, Me.XrLabel193, Me.XrLabel194, Me.XrLabel195, Me.XrLabel171, Me.XrLabel172, Me.XrLabel173, Me.XrLabel174, Me.XrLabel175, Me.XrLabel166, Me.XrLabel167, Me.XrLabel168, Me.XrLabel169, Me.XrLabel170, Me.XrLabel146, Me.XrLabel147, Me.XrLabel148, Me.XrLabel149, Me.XrLabel150, Me.XrLabel151, Me.XrLabel152, Me.XrLabel153, Me.XrLabel154, Me.XrLabel155, Me.XrLabel156, Me.XrLabel157, Me.XrLabel158, Me.XrLabel159, Me.XrLabel160, Me.XrLabel161, Me.XrLabel162, Me.XrLabel163, Me.XrLabel164, Me.XrLabel165, Me.XrLabel141, Me.XrLabel142, Me.XrLabel143, Me.XrLabel144, Me.XrLabel145, Me.XrLabel106, Me.XrLabel107, Me.XrLabel108, Me.XrLabel109, Me.XrLabel110, Me.XrLabel111, Me.XrLabel112, Me.XrLabel113, Me.XrLabel114, Me.XrLabel115, Me.XrLabel116, Me.XrLabel117, Me.XrLabel118, Me.XrLabel119, Me.XrLabel120, Me.XrLabel121, Me.XrLabel122, Me.XrLabel123, Me.XrLabel124, Me.XrLabel125, Me.XrLabel126, Me.XrLabel127, Me.XrLabel128, Me.XrLabel129, Me.XrLabel130, Me.XrLabel131, Me.XrLabel132, Me.XrLabel133, Me.XrLabel134, Me.XrLabel135, Me.XrLabel136, Me.XrLabel137, Me.XrLabel138, Me.XrLabel139, Me.XrLabel140, Me.XrLabel101, Me.XrLabel102, Me.XrLabel103, Me.XrLabel104, Me.XrLabel105, Me.XrLabel97, Me.XrLabel98, Me.XrLabel99, Me.XrLabel100, Me.XrLabel93, Me.XrLabel94, Me.XrLabel95, Me.XrLabel96, Me.XrLabel89, Me.XrLabel90, Me.XrLabel91, Me.XrLabel92, Me.XrLabel86, Me.XrLabel87, Me.XrLabel88, Me.XrLabel85, Me.XrLabel84, Me.XrLabel83, Me.XrLabel82, Me.XrLabel81, Me.XrLabel76, Me.XrLabel77, Me.XrLabel78, Me.XrLabel79, Me.XrLabel80, Me.XrLabel71, Me.XrLabel72, Me.XrLabel73, Me.XrLabel74, Me.XrLabel75, Me.XrLabel66, Me.XrLabel67, Me.XrLabel68, Me.XrLabel69, Me.XrLabel70, Me.XrLabel61, Me.XrLabel62, Me.XrLabel63, Me.XrLabel64, Me.XrLabel65, Me.XrLabel60, Me.XrLabel59, Me.XrLabel58, Me.XrLabel57, Me.XrLabel56, Me.XrLabel55, Me.XrLabel54, Me.XrLabel53, Me.XrLabel52, Me.XrLabel51, Me.XrLabel50, Me.XrLabel47, Me.txtDoDana, Me.txtOdDana, Me.XrLabel46, Me.XrLabel45, Me.XrLabel43, Me.XrLabel44, Me.XrLabel42, Me.XrLabel41, Me.XrLabel40, Me.XrLabel38, Me.XrLabel39, Me.XrLabel36, Me.XrLabel37, Me.XrLabel34, Me.XrLabel35, Me.XrLabel28, Me.XrLabel29, Me.XrLabel30, Me.XrLabel31, Me.XrLabel32, Me.XrLabel33, Me.XrLabel26, Me.XrLabel27, Me.XrLabel24, Me.XrLabel25, Me.XrLabel22, Me.XrLabel23, Me.XrLabel21, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel14, Me.XrLabel15, Me.XrLabel13, Me.XrLabel12, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.txtFirma5, Me.txtFirma4, Me.txtFirma3, Me.txtFirma2, Me.txtFirma1, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1, Me.lblFirma1, Me.lblFirma0})
        Me.Detail.HeightF = 1049.709!
        Me.Detail.Name = "Detail"
        '
        'XrLabel48
        '
        Me.XrLabel48.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel48.CanGrow = False
        Me.XrLabel48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(3.40598E-05!, 1031.917!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(376.25!, 17.79166!)
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.Text = "Potpis ovlašćenog lica:"
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel49.CanGrow = False
        Me.XrLabel49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(376.25!, 1031.917!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(368.7497!, 17.79166!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.Text = "Pečat poslodavca"
        '
        'XrLabel233
        '
        Me.XrLabel233.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel233.CanGrow = False
        Me.XrLabel233.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel233.LocationFloat = New DevExpress.Utils.PointFloat(422.9994!, 978.5426!)
        Me.XrLabel233.Multiline = True
        Me.XrLabel233.Name = "XrLabel233"
        Me.XrLabel233.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel233.SizeF = New System.Drawing.SizeF(321.9998!, 17.79163!)
        Me.XrLabel233.StylePriority.UseBorders = False
        Me.XrLabel233.StylePriority.UseFont = False
        Me.XrLabel233.StylePriority.UseTextAlignment = False
        Me.XrLabel233.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel233.TextFormatString = "{0:N2}"
        '
        'XrLabel232
        '
        Me.XrLabel232.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel232.CanGrow = False
        Me.XrLabel232.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel232.LocationFloat = New DevExpress.Utils.PointFloat(186.7312!, 1014.125!)
        Me.XrLabel232.Name = "XrLabel232"
        Me.XrLabel232.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel232.SizeF = New System.Drawing.SizeF(189.5189!, 17.79163!)
        Me.XrLabel232.StylePriority.UseBorders = False
        Me.XrLabel232.StylePriority.UseFont = False
        '
        'XrLabel231
        '
        Me.XrLabel231.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel231.CanGrow = False
        Me.XrLabel231.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel231.LocationFloat = New DevExpress.Utils.PointFloat(609.7307!, 1014.125!)
        Me.XrLabel231.Name = "XrLabel231"
        Me.XrLabel231.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel231.SizeF = New System.Drawing.SizeF(135.2692!, 17.79163!)
        Me.XrLabel231.StylePriority.UseBorders = False
        Me.XrLabel231.StylePriority.UseFont = False
        '
        'XrLabel230
        '
        Me.XrLabel230.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel230.CanGrow = False
        Me.XrLabel230.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel230.LocationFloat = New DevExpress.Utils.PointFloat(376.25!, 1014.125!)
        Me.XrLabel230.Name = "XrLabel230"
        Me.XrLabel230.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel230.SizeF = New System.Drawing.SizeF(233.4806!, 17.79163!)
        Me.XrLabel230.StylePriority.UseBorders = False
        Me.XrLabel230.StylePriority.UseFont = False
        Me.XrLabel230.Text = "Elektronski oblik"
        '
        'XrLabel229
        '
        Me.XrLabel229.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel229.CanGrow = False
        Me.XrLabel229.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel229.LocationFloat = New DevExpress.Utils.PointFloat(0.0005336035!, 1014.125!)
        Me.XrLabel229.Name = "XrLabel229"
        Me.XrLabel229.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel229.SizeF = New System.Drawing.SizeF(186.7306!, 17.79163!)
        Me.XrLabel229.StylePriority.UseBorders = False
        Me.XrLabel229.StylePriority.UseFont = False
        Me.XrLabel229.Text = "Materijalni oblik"
        '
        'XrLabel228
        '
        Me.XrLabel228.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel228.CanGrow = False
        Me.XrLabel228.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel228.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 996.3335!)
        Me.XrLabel228.Name = "XrLabel228"
        Me.XrLabel228.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel228.SizeF = New System.Drawing.SizeF(744.9999!, 17.79166!)
        Me.XrLabel228.StylePriority.UseBorders = False
        Me.XrLabel228.StylePriority.UseFont = False
        Me.XrLabel228.Text = "VI NAČIN DOSTAVLJANJA PISMENOG OBRAČUNA PLATE"
        '
        'XrLabel226
        '
        Me.XrLabel226.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel226.CanGrow = False
        Me.XrLabel226.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel226.LocationFloat = New DevExpress.Utils.PointFloat(0.0005493164!, 978.5419!)
        Me.XrLabel226.Name = "XrLabel226"
        Me.XrLabel226.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel226.SizeF = New System.Drawing.SizeF(422.9995!, 17.79163!)
        Me.XrLabel226.StylePriority.UseBorders = False
        Me.XrLabel226.StylePriority.UseFont = False
        Me.XrLabel226.Text = "V ROK ODREĐEN ZA ISPLATU PLATE I NAKNADE PLATE"
        '
        'XrLabel211
        '
        Me.XrLabel211.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel211.CanGrow = False
        Me.XrLabel211.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel211.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 925.1669!)
        Me.XrLabel211.Multiline = True
        Me.XrLabel211.Name = "XrLabel211"
        Me.XrLabel211.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel211.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel211.StylePriority.UseBorders = False
        Me.XrLabel211.StylePriority.UseFont = False
        Me.XrLabel211.StylePriority.UseTextAlignment = False
        Me.XrLabel211.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel211.TextFormatString = "{0:N2}"
        '
        'XrLabel212
        '
        Me.XrLabel212.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel212.CanGrow = False
        Me.XrLabel212.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel212.LocationFloat = New DevExpress.Utils.PointFloat(584.4173!, 925.1669!)
        Me.XrLabel212.Multiline = True
        Me.XrLabel212.Name = "XrLabel212"
        Me.XrLabel212.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel212.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel212.StylePriority.UseBorders = False
        Me.XrLabel212.StylePriority.UseFont = False
        Me.XrLabel212.StylePriority.UseTextAlignment = False
        Me.XrLabel212.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel212.TextFormatString = "{0:N2}"
        '
        'XrLabel213
        '
        Me.XrLabel213.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel213.CanGrow = False
        Me.XrLabel213.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel213.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 925.1669!)
        Me.XrLabel213.Multiline = True
        Me.XrLabel213.Name = "XrLabel213"
        Me.XrLabel213.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel213.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel213.StylePriority.UseBorders = False
        Me.XrLabel213.StylePriority.UseFont = False
        Me.XrLabel213.StylePriority.UseTextAlignment = False
        Me.XrLabel213.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel213.TextFormatString = "{0:N2}"
        '
        'XrLabel214
        '
        Me.XrLabel214.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel214.CanGrow = False
        Me.XrLabel214.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel214.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 925.1669!)
        Me.XrLabel214.Multiline = True
        Me.XrLabel214.Name = "XrLabel214"
        Me.XrLabel214.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel214.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel214.StylePriority.UseBorders = False
        Me.XrLabel214.StylePriority.UseFont = False
        Me.XrLabel214.StylePriority.UseTextAlignment = False
        Me.XrLabel214.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel214.TextFormatString = "{0:N2}"
        '
        'XrLabel215
        '
        Me.XrLabel215.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel215.CanGrow = False
        Me.XrLabel215.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel215.LocationFloat = New DevExpress.Utils.PointFloat(3.40598E-05!, 925.1669!)
        Me.XrLabel215.Name = "XrLabel215"
        Me.XrLabel215.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel215.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel215.StylePriority.UseBorders = False
        Me.XrLabel215.StylePriority.UseFont = False
        Me.XrLabel215.Text = "10. Poseban doprinos"
        '
        'XrLabel216
        '
        Me.XrLabel216.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel216.CanGrow = False
        Me.XrLabel216.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel216.LocationFloat = New DevExpress.Utils.PointFloat(7.947286E-05!, 942.9588!)
        Me.XrLabel216.Name = "XrLabel216"
        Me.XrLabel216.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel216.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel216.StylePriority.UseBorders = False
        Me.XrLabel216.StylePriority.UseFont = False
        Me.XrLabel216.Text = "11. Obustave"
        '
        'XrLabel217
        '
        Me.XrLabel217.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel217.CanGrow = False
        Me.XrLabel217.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel217.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 942.9588!)
        Me.XrLabel217.Multiline = True
        Me.XrLabel217.Name = "XrLabel217"
        Me.XrLabel217.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel217.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel217.StylePriority.UseBorders = False
        Me.XrLabel217.StylePriority.UseFont = False
        Me.XrLabel217.StylePriority.UseTextAlignment = False
        Me.XrLabel217.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel217.TextFormatString = "{0:N2}"
        '
        'XrLabel218
        '
        Me.XrLabel218.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel218.CanGrow = False
        Me.XrLabel218.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel218.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 942.9588!)
        Me.XrLabel218.Multiline = True
        Me.XrLabel218.Name = "XrLabel218"
        Me.XrLabel218.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel218.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel218.StylePriority.UseBorders = False
        Me.XrLabel218.StylePriority.UseFont = False
        Me.XrLabel218.StylePriority.UseTextAlignment = False
        Me.XrLabel218.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel218.TextFormatString = "{0:N2}"
        '
        'XrLabel219
        '
        Me.XrLabel219.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel219.CanGrow = False
        Me.XrLabel219.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel219.LocationFloat = New DevExpress.Utils.PointFloat(584.4173!, 942.9588!)
        Me.XrLabel219.Multiline = True
        Me.XrLabel219.Name = "XrLabel219"
        Me.XrLabel219.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel219.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel219.StylePriority.UseBorders = False
        Me.XrLabel219.StylePriority.UseFont = False
        Me.XrLabel219.StylePriority.UseTextAlignment = False
        Me.XrLabel219.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel219.TextFormatString = "{0:N2}"
        '
        'XrLabel220
        '
        Me.XrLabel220.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel220.CanGrow = False
        Me.XrLabel220.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OBUSTAVE]")})
        Me.XrLabel220.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel220.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 942.9588!)
        Me.XrLabel220.Multiline = True
        Me.XrLabel220.Name = "XrLabel220"
        Me.XrLabel220.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel220.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel220.StylePriority.UseBorders = False
        Me.XrLabel220.StylePriority.UseFont = False
        Me.XrLabel220.StylePriority.UseTextAlignment = False
        Me.XrLabel220.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel220.TextFormatString = "{0:N2}"
        '
        'XrLabel221
        '
        Me.XrLabel221.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel221.CanGrow = False
        Me.XrLabel221.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel221.LocationFloat = New DevExpress.Utils.PointFloat(0.0005493164!, 960.7509!)
        Me.XrLabel221.Name = "XrLabel221"
        Me.XrLabel221.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel221.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel221.StylePriority.UseBorders = False
        Me.XrLabel221.StylePriority.UseFont = False
        Me.XrLabel221.Text = "12. Ukupan iznos za isplatu"
        '
        'XrLabel222
        '
        Me.XrLabel222.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel222.CanGrow = False
        Me.XrLabel222.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel222.LocationFloat = New DevExpress.Utils.PointFloat(423.0001!, 960.7509!)
        Me.XrLabel222.Multiline = True
        Me.XrLabel222.Name = "XrLabel222"
        Me.XrLabel222.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel222.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel222.StylePriority.UseBorders = False
        Me.XrLabel222.StylePriority.UseFont = False
        Me.XrLabel222.StylePriority.UseTextAlignment = False
        Me.XrLabel222.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel222.TextFormatString = "{0:N2}"
        '
        'XrLabel223
        '
        Me.XrLabel223.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel223.CanGrow = False
        Me.XrLabel223.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel223.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 960.7509!)
        Me.XrLabel223.Multiline = True
        Me.XrLabel223.Name = "XrLabel223"
        Me.XrLabel223.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel223.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel223.StylePriority.UseBorders = False
        Me.XrLabel223.StylePriority.UseFont = False
        Me.XrLabel223.StylePriority.UseTextAlignment = False
        Me.XrLabel223.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel223.TextFormatString = "{0:N2}"
        '
        'XrLabel224
        '
        Me.XrLabel224.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel224.CanGrow = False
        Me.XrLabel224.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel224.LocationFloat = New DevExpress.Utils.PointFloat(584.4173!, 960.7509!)
        Me.XrLabel224.Multiline = True
        Me.XrLabel224.Name = "XrLabel224"
        Me.XrLabel224.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel224.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel224.StylePriority.UseBorders = False
        Me.XrLabel224.StylePriority.UseFont = False
        Me.XrLabel224.StylePriority.UseTextAlignment = False
        Me.XrLabel224.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel224.TextFormatString = "{0:N2}"
        '
        'XrLabel225
        '
        Me.XrLabel225.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel225.CanGrow = False
        Me.XrLabel225.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CASH]")})
        Me.XrLabel225.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel225.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 960.7509!)
        Me.XrLabel225.Multiline = True
        Me.XrLabel225.Name = "XrLabel225"
        Me.XrLabel225.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel225.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel225.StylePriority.UseBorders = False
        Me.XrLabel225.StylePriority.UseFont = False
        Me.XrLabel225.StylePriority.UseTextAlignment = False
        Me.XrLabel225.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel225.TextFormatString = "{0:N2}"
        '
        'XrLabel206
        '
        Me.XrLabel206.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel206.CanGrow = False
        Me.XrLabel206.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[NETO]+[DODACI]")})
        Me.XrLabel206.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel206.LocationFloat = New DevExpress.Utils.PointFloat(664.7083!, 907.3753!)
        Me.XrLabel206.Multiline = True
        Me.XrLabel206.Name = "XrLabel206"
        Me.XrLabel206.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel206.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel206.StylePriority.UseBorders = False
        Me.XrLabel206.StylePriority.UseFont = False
        Me.XrLabel206.StylePriority.UseTextAlignment = False
        Me.XrLabel206.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel206.TextFormatString = "{0:N2}"
        '
        'XrLabel207
        '
        Me.XrLabel207.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel207.CanGrow = False
        Me.XrLabel207.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel207.LocationFloat = New DevExpress.Utils.PointFloat(584.4173!, 907.3753!)
        Me.XrLabel207.Multiline = True
        Me.XrLabel207.Name = "XrLabel207"
        Me.XrLabel207.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel207.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel207.StylePriority.UseBorders = False
        Me.XrLabel207.StylePriority.UseFont = False
        Me.XrLabel207.StylePriority.UseTextAlignment = False
        Me.XrLabel207.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel207.TextFormatString = "{0:N2}"
        '
        'XrLabel208
        '
        Me.XrLabel208.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel208.CanGrow = False
        Me.XrLabel208.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel208.LocationFloat = New DevExpress.Utils.PointFloat(504.1259!, 907.3753!)
        Me.XrLabel208.Multiline = True
        Me.XrLabel208.Name = "XrLabel208"
        Me.XrLabel208.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel208.SizeF = New System.Drawing.SizeF(80.29123!, 17.79166!)
        Me.XrLabel208.StylePriority.UseBorders = False
        Me.XrLabel208.StylePriority.UseFont = False
        Me.XrLabel208.StylePriority.UseTextAlignment = False
        Me.XrLabel208.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel208.TextFormatString = "{0:N2}"
        '
        'XrLabel209
        '
        Me.XrLabel209.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel209.CanGrow = False
        Me.XrLabel209.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel209.LocationFloat = New DevExpress.Utils.PointFloat(422.9995!, 907.3753!)
        Me.XrLabel209.Multiline = True
        Me.XrLabel209.Name = "XrLabel209"
        Me.XrLabel209.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel209.SizeF = New System.Drawing.SizeF(81.12646!, 17.79166!)
        Me.XrLabel209.StylePriority.UseBorders = False
        Me.XrLabel209.StylePriority.UseFont = False
        Me.XrLabel209.StylePriority.UseTextAlignment = False
        Me.XrLabel209.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel209.TextFormatString = "{0:N2}"
        '
        'XrLabel210
        '
        Me.XrLabel210.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel210.CanGrow = False
        Me.XrLabel210.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel210.LocationFloat = New DevExpress.Utils.PointFloat(3.40598E-05!, 907.3753!)
        Me.XrLabel210.Name = "XrLabel210"
        Me.XrLabel210.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel210.SizeF = New System.Drawing.SizeF(422.9995!, 17.79166!)
        Me.XrLabel210.StylePriority.UseBorders = False
        Me.XrLabel210.StylePriority.UseFont = False
        Me.XrLabel210.Text = "9. Neto plata i naknada plate"
        '
        'XrLabel201
        '
        Me.XrLabel201.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel201.CanGrow = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

    ''' <summary>
    ''' InitializeComponent gives both margin bands a height of 40. Label coordinates are relative
    ''' to their band, so changing a margin moves the whole grid on the page without changing any
    ''' label's LocationFloat.
    ''' </summary>
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' Holds the whole form. Its height, 1049.709, equals the bottom edge of the last row: the
    ''' signature row starts at y 1031.917 and is 17.79166 high, and 1031.917 + 17.79166 ≈ 1049.709.
    ''' Adding rows or moving them down means changing this height to match. As a detail band it
    ''' prints once per data record.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' Left half of the closing signature row, holding static text. It has Left, Right and Bottom
    ''' borders because it is the lowest cell on the left edge and closes the grid's outline there.
    ''' Its top line comes from the Bottom border of XrLabel229 above.
    ''' </summary>
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Right half of the signature row. It starts at x 376.25, where XrLabel48 ends, and is
    ''' 368.7497 wide, so its right edge lands at about 745, the same right edge as the full-width
    ''' rows. It has no Left border because XrLabel48's Right border already draws that line.
    ''' </summary>
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Value cell of row V, from x 422.9994 to about 745 (422.9994 + 321.9998). InitializeComponent
    ''' gives it no text and no binding. Any number later assigned to it is right-aligned and
    ''' formatted with {0:N2}.
    ''' </summary>
    Friend WithEvents XrLabel233 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Blank cell in the delivery-method row at y 1014.125. It spans x 186.7312 to 376.25 (186.7312
    ''' + 189.5189 ≈ 376.25), so its right edge lines up with the split between XrLabel48 and
    ''' XrLabel49 below.
    ''' </summary>
    Friend WithEvents XrLabel232 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Blank cell at the end of the delivery-method row, from x 609.7307 to 744.9999 (609.7307 +
    ''' 135.2692). Like XrLabel232, it gets no text or binding in InitializeComponent.
    ''' </summary>
    Friend WithEvents XrLabel231 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Starts at x 376.25, the same split as XrLabel49, and ends at 609.7306 (376.25 + 233.4806),
    ''' where XrLabel231 begins.
    ''' </summary>
    Friend WithEvents XrLabel230 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' First cell of the delivery-method row. It carries Left, Right and Bottom borders, and its
    ''' right edge, 0.0005 + 186.7306 = 186.7311, meets XrLabel232 at 186.7312.
    ''' </summary>
    Friend WithEvents XrLabel229 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Full-width header of section VI, 744.9999 wide from x 0. It is the only label
    ''' InitializeComponent gives all four borders. Its Top border closes row V, whose cells have no
    ''' Bottom border. Its Bottom border forms the top of the delivery-method row, whose cells draw
    ''' only Right and Bottom lines.
    ''' </summary>
    Friend WithEvents XrLabel228 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Caption of section V in the left column, x 0 to 423. Its bottom line is drawn by
    ''' XrLabel228's Top border.
    ''' </summary>
    Friend WithEvents XrLabel226 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Rightmost value column of row 10. The value columns start at x 422.9995 with one width of
    ''' 81.12646, then three widths of 80.29123: 422.9995 + 81.12646 = 504.1259, + 80.29123 =
    ''' 584.4173, + 80.29123 = 664.7083, and 664.7083 + 80.29123 ≈ 745. Changing any column width
    ''' means shifting every later X in rows 9 to 12 so the cells keep touching.
    ''' </summary>
    Friend WithEvents XrLabel211 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel212 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel213 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel214 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Caption cell in the left column. Caption cells carry Left, Top and Right borders, while
    ''' value cells carry only Top and Right, so each shared vertical line is drawn once.
    ''' </summary>
    Friend WithEvents XrLabel215 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel216 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel217 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel218 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel219 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The only row-11 cell given an expression binding. Its Text is the [OBUSTAVE] field,
    ''' evaluated at BeforePrint for the current record and shown with {0:N2}. Under an en-US
    ''' culture, 1234.5 prints as 1,234.50; the group and decimal signs follow the report's culture.
    ''' </summary>
    Friend WithEvents XrLabel220 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Caption of row 12 at y 960.7509, which is 942.9588 + 17.79166 rounded. Rows 9 to 12 each
    ''' advance by this step (907.3753, 925.1669, 942.9588, 960.7509), so a taller row would require
    ''' moving every row below it.
    ''' </summary>
    Friend WithEvents XrLabel221 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel222 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel223 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel224 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Last column of row 12, bound to the [CASH] field at BeforePrint and formatted {0:N2}. No
    ''' other row-12 cell gets a binding in InitializeComponent.
    ''' </summary>
    Friend WithEvents XrLabel225 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Last column of row 9 evaluates [NETO]+[DODACI] for each record before printing. For example,
    ''' NETO 50000 and DODACI 2500 give 52500, shown as 52,500.00 under an en-US culture.
    ''' </summary>
    Friend WithEvents XrLabel206 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel207 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel208 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel209 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Caption of row 9, the topmost of the numbered rows configured in InitializeComponent at y
    ''' 907.3753. Rows 10 to 12 stack directly beneath it.
    ''' </summary>
    Friend WithEvents XrLabel210 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' InitializeComponent sets only this label's Borders and CanGrow, then calls
    ''' InitializeComponentPart2 through InitializeComponentPart7. The rest of this label's setup
    ''' therefore happens in those calls.
    ''' </summary>
    Friend WithEvents XrLabel201 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel202 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel203 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel204 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel205 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel196 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel197 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel198 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel199 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel200 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel176 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel177 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel178 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel179 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel180 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel181 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel182 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel183 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel184 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel185 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel186 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel187 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel188 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel189 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel190 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel191 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel192 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel193 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel194 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel195 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel171 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel172 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel173 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel174 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel175 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel166 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel167 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel168 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel169 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel170 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel146 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel147 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel148 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel149 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel150 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel151 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel152 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel153 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel154 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel155 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel156 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel157 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel158 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel159 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel160 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel161 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel162 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel163 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel164 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel165 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel141 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel142 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel143 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel144 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel145 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel106 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel107 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel108 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel109 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel110 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel111 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel112 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel113 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel114 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel115 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel116 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel117 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel118 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel119 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel120 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel121 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel122 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel123 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel124 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel125 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel126 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel127 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel128 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel129 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel130 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel131 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel132 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel133 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel134 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel135 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel136 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel137 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel138 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel139 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel140 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel101 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel102 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel103 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel104 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel105 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel97 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel98 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel99 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel100 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel93 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel94 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel95 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel96 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel89 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel90 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel91 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel92 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel86 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel87 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel88 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel85 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel84 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel83 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel82 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel81 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel76 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel77 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel78 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel79 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel80 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel71 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel72 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel73 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel74 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel75 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel66 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel67 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel68 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel69 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel70 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel64 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel65 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Created in InitializeComponent and added to the Detail band with the numbered labels, so,
    ''' like them, it prints once per data record.
    ''' </summary>
    Friend WithEvents txtDoDana As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtOdDana As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Part of the Detail band's AddRange array together with the numbered labels, so it repeats
    ''' with every record the report prints.
    ''' </summary>
    Friend WithEvents txtFirma5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Last entries in the Detail band's AddRange array. InitializeComponent only creates these two
    ''' and adds them to the band.
    ''' </summary>
    Friend WithEvents lblFirma1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirma0 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Created in InitializeComponent alongside XrPageInfo1 and two other labels. None of them is
    ''' placed in the Detail band's control list, unlike the form labels.
    ''' </summary>
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Typed data set created in InitializeComponent. BeginInit is called on it and then on the
    ''' report before any band or label property is set, which follows the ISupportInitialize
    ''' pattern of batching setup until the matching EndInit.
    ''' </summary>
    Friend WithEvents PlateDataSet1 As LineWin.PlateDataSet
    ''' <summary>
    ''' Created last among the bands in InitializeComponent, right before XrLabel8 through
    ''' XrLabel11.
    ''' </summary>
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    ''' <summary>
    ''' Created after GroupFooter1 but listed first in the Detail.Controls array. XrLabel8 through
    ''' XrLabel11 therefore belong to the Detail band, not to the group footer declared just above.
    ''' </summary>
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
End Class
