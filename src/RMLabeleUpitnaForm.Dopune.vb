' Members of RMLabeleUpitnaForm that its callers set but none of its pieces declares, and the designer part that
' builds the controls its fields name (the form came without it: no control existed and Load/FormClosing, which
' name no event, were never attached).

Partial Public Class RMLabeleUpitnaForm

    ''' <summary>The trade-book mark (RMZ_TKM) of the document whose labels are printed, as the caller passes it.</summary>
    Friend myTKM As String

    ''' <summary>
    ''' Builds the controls; the Zebra and HTML templates' local files (named nowhere else: the program's own pattern of
    ''' a screen's files, Line_&lt;form&gt;_&lt;what&gt;.xml in My Documents) and their empty tables, which GetZebraFile and
    ''' GetHTMLFile expect before they run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' GetZebraFile creates the Zebra template file here on first use with an empty typed table
        ' and reads it on every later call; btnZebraSnimi_Click rewrites the whole file on each
        ' save.
        _putDoXMLZebra = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_RMLabeleUpitnaForm_Zebra.xml"
        ' The A4 templates are kept in the same way in their own file, which GetHTMLFile reads or
        ' creates and btnHTMLSnimi_Click rewrites in full.
        _putDoXMLHtml = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_RMLabeleUpitnaForm_HTML.xml"
        ' GetZebraFile adds the columns to this empty table when the file is missing; when the
        ' file exists, it replaces this instance with the table read from the file, so anything
        ' bound before that call still points at this empty one.
        _ZebraSource = New DataTable("Zebra")
        ' GetHTMLFile gives this table the same treatment: it gets columns if the file is new, or
        ' is replaced by the loaded table.
        _HTMLSource = New DataTable("HTML")
    End Sub

    ''' <summary>
    ''' The label layouts (rgLabele: item i has the value i, the Case of btnPrint_Click, named after the report it builds;
    ''' 36 Zebra, 37 ZPL and 42 A4 as its comments name them) with the basic options on the first tab, the Zebra, ZPL and
    ''' A4 settings each on their own tab, Print and Cancel under them.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton() With {.Name = "btnPrint"}
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton() With {.Name = "btnOtkazi"}
        Me.rgLabele = New DevExpress.XtraEditors.RadioGroup() With {.Name = "rgLabele"}
        Me.ceKolicinske = New DevExpress.XtraEditors.CheckEdit() With {.Name = "ceKolicinske"}
        Me.cePaketi = New DevExpress.XtraEditors.CheckEdit() With {.Name = "cePaketi"}
        Me.ceBezCrta = New DevExpress.XtraEditors.CheckEdit() With {.Name = "ceBezCrta"}
        Me.cePopustPos = New DevExpress.XtraEditors.CalcEdit() With {.Name = "cePopustPos"}
        Me.txtTipProizvoda = New DevExpress.XtraEditors.TextEdit() With {.Name = "txtTipProizvoda"}
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl1"}
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl2"}
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl() With {.Name = "PanelControl1"}
        Me.ceKaoMPC = New DevExpress.XtraEditors.CheckEdit() With {.Name = "ceKaoMPC"}
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl() With {.Name = "XtraTabControl1"}
        Me.tpOsnovno = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tpOsnovno"}
        Me.tpZebra = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tpZebra"}
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl6"}
        Me.spinMarginBottom = New DevExpress.XtraEditors.SpinEdit() With {.Name = "spinMarginBottom"}
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl5"}
        Me.spinMarginTop = New DevExpress.XtraEditors.SpinEdit() With {.Name = "spinMarginTop"}
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl4"}
        Me.spinMarginRight = New DevExpress.XtraEditors.SpinEdit() With {.Name = "spinMarginRight"}
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl3"}
        Me.spinMarginLeft = New DevExpress.XtraEditors.SpinEdit() With {.Name = "spinMarginLeft"}
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl7"}
        Me.spinFont = New DevExpress.XtraEditors.SpinEdit() With {.Name = "spinFont"}
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl9"}
        Me.spinHeight = New DevExpress.XtraEditors.SpinEdit() With {.Name = "spinHeight"}
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl10"}
        Me.spinWidth = New DevExpress.XtraEditors.SpinEdit() With {.Name = "spinWidth"}
        Me.txtZebraHTML = New DevExpress.XtraEditors.MemoEdit() With {.Name = "txtZebraHTML"}
        Me.cmdZebraHelp = New DevExpress.XtraEditors.SimpleButton() With {.Name = "cmdZebraHelp"}
        Me.chkZerbaCode128 = New DevExpress.XtraEditors.CheckEdit() With {.Name = "chkZerbaCode128"}
        Me.chkZebraEAN = New DevExpress.XtraEditors.CheckEdit() With {.Name = "chkZebraEAN"}
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage() With {.Name = "XtraTabPage1"}
        Me.txtZebraZPL = New DevExpress.XtraEditors.MemoEdit() With {.Name = "txtZebraZPL"}
        Me.cboZebraFont = New DevExpress.XtraEditors.LookUpEdit() With {.Name = "cboZebraFont"}
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl8"}
        Me.spinDuzinaNaziva = New DevExpress.XtraEditors.SpinEdit() With {.Name = "spinDuzinaNaziva"}
        Me.txtCode128LokacijaVelicina = New DevExpress.XtraEditors.TextEdit() With {.Name = "txtCode128LokacijaVelicina"}
        Me.txtEAN13LokacijaVelicina = New DevExpress.XtraEditors.TextEdit() With {.Name = "txtEAN13LokacijaVelicina"}
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl12"}
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl11"}
        Me.tbA4HTML = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tbA4HTML"}
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl13"}
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl14"}
        Me.A4_EANLokacijaVelicina = New DevExpress.XtraEditors.TextEdit() With {.Name = "A4_EANLokacijaVelicina"}
        Me.A4_CODE128LokacijaVelicina = New DevExpress.XtraEditors.TextEdit() With {.Name = "A4_CODE128LokacijaVelicina"}
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl15"}
        Me.A4_MaxDuzina = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_MaxDuzina"}
        Me.A4_FontName = New DevExpress.XtraEditors.LookUpEdit() With {.Name = "A4_FontName"}
        Me.A4_Help = New DevExpress.XtraEditors.SimpleButton() With {.Name = "A4_Help"}
        Me.A4_CODE128 = New DevExpress.XtraEditors.CheckEdit() With {.Name = "A4_CODE128"}
        Me.A4_EAN = New DevExpress.XtraEditors.CheckEdit() With {.Name = "A4_EAN"}
        Me.A4_HTML = New DevExpress.XtraEditors.MemoEdit() With {.Name = "A4_HTML"}
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl16"}
        Me.A4_FontSize = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_FontSize"}
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl17"}
        Me.A4_Height = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_Height"}
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl18"}
        Me.A4_Width = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_Width"}
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl19"}
        Me.A4_MarginBottom = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_MarginBottom"}
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl20"}
        Me.A4_MarginTop = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_MarginTop"}
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl21"}
        Me.A4_MarginRight = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_MarginRight"}
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl22"}
        Me.A4_MarginLeft = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_MarginLeft"}
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl24"}
        Me.A4_Vertiklano = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_Vertiklano"}
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl23"}
        Me.A4_Horizonalno = New DevExpress.XtraEditors.SpinEdit() With {.Name = "A4_Horizonalno"}
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl25"}
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl27"}
        Me.txtSarzaLot = New DevExpress.XtraEditors.TextEdit() With {.Name = "txtSarzaLot"}
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl() With {.Name = "LabelControl26"}
        Me.deDatumProizvodnje = New DevExpress.XtraEditors.DateEdit() With {.Name = "deDatumProizvodnje"}
        Me.cboZebraFile = New DevExpress.XtraEditors.LookUpEdit() With {.Name = "cboZebraFile"}
        Me.btnZebraSnimi = New DevExpress.XtraEditors.SimpleButton() With {.Name = "btnZebraSnimi"}
        Me.cboHTMLFile = New DevExpress.XtraEditors.LookUpEdit() With {.Name = "cboHTMLFile"}
        Me.btnHTMLSnimi = New DevExpress.XtraEditors.SimpleButton() With {.Name = "btnHTMLSnimi"}
        For i = 0 To 81
            Me.rgLabele.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(i), Naslovi(i)))
        Next
        Me.rgLabele.EditValue = CShort(0)
        Me.rgLabele.SetBounds(8, 8, 300, 400)
        Me.PanelControl1.Dock = DockStyle.Bottom : Me.PanelControl1.Height = 40
        Me.btnPrint.SetBounds(8, 8, 100, 24) : Me.btnOtkazi.SetBounds(116, 8, 100, 24)
        Me.XtraTabControl1.Dock = DockStyle.Fill
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpOsnovno, Me.tpZebra, Me.XtraTabPage1, Me.tbA4HTML})
        Me.btnPrint.SetBounds(8, 8, 200, 20)
        Me.btnOtkazi.SetBounds(8, 34, 200, 20)
        Me.PanelControl1.Controls.AddRange(New Control() {Me.btnPrint, Me.btnOtkazi})
        Me.ceKolicinske.SetBounds(320, 8, 200, 20)
        Me.cePaketi.SetBounds(320, 34, 200, 20)
        Me.ceBezCrta.SetBounds(320, 60, 200, 20)
        Me.cePopustPos.SetBounds(320, 86, 200, 20)
        Me.txtTipProizvoda.SetBounds(320, 112, 200, 20)
        Me.LabelControl1.SetBounds(320, 138, 200, 20)
        Me.LabelControl2.SetBounds(320, 164, 200, 20)
        Me.ceKaoMPC.SetBounds(320, 190, 200, 20)
        Me.LabelControl27.SetBounds(320, 216, 200, 20)
        Me.txtSarzaLot.SetBounds(320, 242, 200, 20)
        Me.LabelControl26.SetBounds(320, 268, 200, 20)
        Me.deDatumProizvodnje.SetBounds(320, 294, 200, 20)
        Me.tpOsnovno.Controls.AddRange(New Control() {Me.rgLabele, Me.ceKolicinske, Me.cePaketi, Me.ceBezCrta, Me.cePopustPos, Me.txtTipProizvoda, Me.LabelControl1, Me.LabelControl2, Me.ceKaoMPC, Me.LabelControl27, Me.txtSarzaLot, Me.LabelControl26, Me.deDatumProizvodnje})
        Me.LabelControl6.SetBounds(8, 8, 200, 20)
        Me.spinMarginBottom.SetBounds(8, 34, 200, 20)
        Me.LabelControl5.SetBounds(8, 60, 200, 20)
        Me.spinMarginTop.SetBounds(8, 86, 200, 20)
        Me.LabelControl4.SetBounds(8, 112, 200, 20)
        Me.spinMarginRight.SetBounds(8, 138, 200, 20)
        Me.LabelControl3.SetBounds(8, 164, 200, 20)
        Me.spinMarginLeft.SetBounds(8, 190, 200, 20)
        Me.LabelControl7.SetBounds(8, 216, 200, 20)
        Me.spinFont.SetBounds(8, 242, 200, 20)
        Me.LabelControl9.SetBounds(8, 268, 200, 20)
        Me.spinHeight.SetBounds(8, 294, 200, 20)
        Me.LabelControl10.SetBounds(8, 320, 200, 20)
        Me.spinWidth.SetBounds(8, 346, 200, 20)
        Me.txtZebraHTML.SetBounds(8, 372, 200, 20)
        Me.cmdZebraHelp.SetBounds(8, 398, 200, 20)
        Me.chkZerbaCode128.SetBounds(8, 424, 200, 20)
        Me.chkZebraEAN.SetBounds(8, 450, 200, 20)
        Me.cboZebraFont.SetBounds(8, 476, 200, 20)
        Me.LabelControl8.SetBounds(8, 502, 200, 20)
        Me.spinDuzinaNaziva.SetBounds(8, 528, 200, 20)
        Me.txtCode128LokacijaVelicina.SetBounds(8, 554, 200, 20)
        Me.txtEAN13LokacijaVelicina.SetBounds(218, 8, 200, 20)
        Me.LabelControl12.SetBounds(218, 34, 200, 20)
        Me.LabelControl11.SetBounds(218, 60, 200, 20)
        Me.cboZebraFile.SetBounds(218, 86, 200, 20)
        Me.btnZebraSnimi.SetBounds(218, 112, 200, 20)
        Me.cboHTMLFile.SetBounds(218, 138, 200, 20)
        Me.btnHTMLSnimi.SetBounds(218, 164, 200, 20)
        Me.tpZebra.Controls.AddRange(New Control() {Me.LabelControl6, Me.spinMarginBottom, Me.LabelControl5, Me.spinMarginTop, Me.LabelControl4, Me.spinMarginRight, Me.LabelControl3, Me.spinMarginLeft, Me.LabelControl7, Me.spinFont, Me.LabelControl9, Me.spinHeight, Me.LabelControl10, Me.spinWidth, Me.txtZebraHTML, Me.cmdZebraHelp, Me.chkZerbaCode128, Me.chkZebraEAN, Me.cboZebraFont, Me.LabelControl8, Me.spinDuzinaNaziva, Me.txtCode128LokacijaVelicina, Me.txtEAN13LokacijaVelicina, Me.LabelControl12, Me.LabelControl11, Me.cboZebraFile, Me.btnZebraSnimi, Me.cboHTMLFile, Me.btnHTMLSnimi})
        Me.txtZebraZPL.SetBounds(8, 8, 200, 20)
        Me.XtraTabPage1.Controls.AddRange(New Control() {Me.txtZebraZPL})
        Me.LabelControl13.SetBounds(8, 8, 200, 20)
        Me.LabelControl14.SetBounds(8, 34, 200, 20)
        Me.A4_EANLokacijaVelicina.SetBounds(8, 60, 200, 20)
        Me.A4_CODE128LokacijaVelicina.SetBounds(8, 86, 200, 20)
        Me.LabelControl15.SetBounds(8, 112, 200, 20)
        Me.A4_MaxDuzina.SetBounds(8, 138, 200, 20)
        Me.A4_FontName.SetBounds(8, 164, 200, 20)
        Me.A4_Help.SetBounds(8, 190, 200, 20)
        Me.A4_CODE128.SetBounds(8, 216, 200, 20)
        Me.A4_EAN.SetBounds(8, 242, 200, 20)
        Me.A4_HTML.SetBounds(8, 268, 200, 20)
        Me.LabelControl16.SetBounds(8, 294, 200, 20)
        Me.A4_FontSize.SetBounds(8, 320, 200, 20)
        Me.LabelControl17.SetBounds(8, 346, 200, 20)
        Me.A4_Height.SetBounds(8, 372, 200, 20)
        Me.LabelControl18.SetBounds(8, 398, 200, 20)
        Me.A4_Width.SetBounds(8, 424, 200, 20)
        Me.LabelControl19.SetBounds(8, 450, 200, 20)
        Me.A4_MarginBottom.SetBounds(8, 476, 200, 20)
        Me.LabelControl20.SetBounds(8, 502, 200, 20)
        Me.A4_MarginTop.SetBounds(8, 528, 200, 20)
        Me.LabelControl21.SetBounds(8, 554, 200, 20)
        Me.A4_MarginRight.SetBounds(218, 8, 200, 20)
        Me.LabelControl22.SetBounds(218, 34, 200, 20)
        Me.A4_MarginLeft.SetBounds(218, 60, 200, 20)
        Me.LabelControl24.SetBounds(218, 86, 200, 20)
        Me.A4_Vertiklano.SetBounds(218, 112, 200, 20)
        Me.LabelControl23.SetBounds(218, 138, 200, 20)
        Me.A4_Horizonalno.SetBounds(218, 164, 200, 20)
        Me.LabelControl25.SetBounds(218, 190, 200, 20)
        Me.tbA4HTML.Controls.AddRange(New Control() {Me.LabelControl13, Me.LabelControl14, Me.A4_EANLokacijaVelicina, Me.A4_CODE128LokacijaVelicina, Me.LabelControl15, Me.A4_MaxDuzina, Me.A4_FontName, Me.A4_Help, Me.A4_CODE128, Me.A4_EAN, Me.A4_HTML, Me.LabelControl16, Me.A4_FontSize, Me.LabelControl17, Me.A4_Height, Me.LabelControl18, Me.A4_Width, Me.LabelControl19, Me.A4_MarginBottom, Me.LabelControl20, Me.A4_MarginTop, Me.LabelControl21, Me.A4_MarginRight, Me.LabelControl22, Me.A4_MarginLeft, Me.LabelControl24, Me.A4_Vertiklano, Me.LabelControl23, Me.A4_Horizonalno, Me.LabelControl25})
        Me.ClientSize = New Size(900, 640)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "RMLabeleUpitnaForm"
        AddHandler Me.Load, AddressOf RMLabeleUpitnaForm_Load
        AddHandler Me.FormClosing, AddressOf RMLabeleUpitnaForm_FormClosing
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>The name of layout i: the report btnPrint_Click builds for it.</summary>
    Private Shared Function Naslovi(ByVal i As Integer) As String
        ' The array has 82 names in radio-item order, which matches the loop from 0 to 81 in
        ' InitializeComponent. For example, index 36 gives "Zebra", 37 gives "Zebra ZPL" and 42
        ' gives "A4".
        Dim imena As String() = {"RMLabeleReport3x7", "RMLabeleReport2x4", "RMLabeleReport", "RMLabeleReport12x5", "RMLabeleReport3x9", "RMLabeleReport4x9", "RMLabeleReport12x5D", "RMLabeleReport3x13",
            "RMLabeleReport1x12", "RMLabeleReport4x9A", "RMLabeleReport3x8Bar", "RMLabeleReport13x5", "RMLabeleReport12x5A", "RMLabeleReport3x8A", "RMLabeleReport3x8K", "RMLabeleReport3x7I",
            "RMLabeleReport4x8", "RMLabeleReport4x9M", "RMLabeleReport12x5DM", "RMLabeleReport4x9C", "RMLabeleReport2x4C", "RMLabeleReport2x2C2", "RMLabeleReport2x4V", "RMLabeleReport3x8S",
            "RMLabeleReport3x8Code", "RMLabeleReport4x9E", "RMLabeleReport3x8E", "RMLabeleReport3x8B", "RMLabeleReport4x9B", "RMLabeleReport4x9B2", "RMLabeleReport4x9BD", "RMLabeleReport3x4ED",
            "RMLabeleReport3x8EUR2", "RMLabeleReport13x5EUR2", "RMLabeleReport12x5DK", "RMLabeleReport10x4DK", "Zebra", "Zebra ZPL", "RMLabeleReport3x8M", "RMLabeleReport12x5DP",
            "RMLabeleReport2x2M", "RMLabeleReport3x8F", "A4", "RMLabeleReport13x5SS", "RMLabeleReport2x4FA", "RMLabeleReport13x5DK", "RMLabeleReport3x8P", "RMLabeleReport7x27P",
            "RMLabeleReport4x6T", "RMLabeleReport12x5DD", "RMLabeleReport10x4S", "RMLabeleReport2x1I", "RMLabeleReport4x10U", "RMLabeleReport3x8P2", "RMLabeleReport4x7E", "RMLabeleReport3x8AT",
            "RMLabeleReport4x9Tools", "RMLabeleReport4x3BL", "RMLabeleReport4x7M", "RMLabeleReport3x6BNC", "RMLabeleReport3x8DC", "RMLabeleReport3x8DC2", "RMLabeleReport3x8FAIK", "RMLabeleReport3x8BM",
            "RMLabeleReport1x6", "RMLabeleReport3x5QC", "RMLabeleReport2x4CP", "RMLabeleReport3x8EA", "RMLabeleReport3x8MXCode", "RMLabeleReport3x8MX", "RMLabeleReport4x10MX", "RMLabeleReport3x8TEIK",
            "RMLabeleReport13x5BA", "RMLabeleReport12x5BRB", "RMLabeleReport10x4BC", "RMLabeleReport3x8DC3", "RMLabeleReport13x5AB", "RMLabeleReport12x5PK", "RMLabeleReport3x8BH", "RMLabeleReport13x5EM",
            "RMLabeleReport10x4BC2", "RMLabeleReport10x4BC3"}
        ' An index outside 0 to 81 throws, so adding a layout means adding a name here and raising
        ' the loop bound together.
        Return imena(i)
    End Function

End Class
