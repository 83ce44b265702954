' Builds one of many label layouts from the form's current settings and shows it in a ribbon print
' preview, or for one layout hands the data to a direct ZPL routine instead. Other code in the
' assembly fills the Friend fields, and the print handler reads them at click time together with
' the form's checkboxes and editors. The handler passes all of these to the constructor of the
' layout picked by position in rgLabele. Two layouts first persist their template editors, and the
' ZPL layout leaves before any preview. Switching to the Zebra, ZPL or A4 tab preselects that
' tab's layout, so the print button then takes that path.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports System.IO.Ports
Imports DevExpress.XtraEditors

Partial Public Class RMLabeleUpitnaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Read only when the print button is clicked, so it must be set before then; it goes third to
    ''' every report constructor and fourth to ZebraZPL.
    ''' </summary>
    Friend mySort As String
    ''' <summary>
    ''' Read only by case 14, which passes it as the last argument of RMLabeleReport3x8K; every
    ''' other layout ignores it.
    ''' </summary>
    Friend myOrder As String
    ''' <summary>
    ''' Passed first to every report constructor and to ZebraZPL.
    ''' </summary>
    Friend myFAZ As Integer
    ''' <summary>
    ''' Passed to every report constructor and to ZebraZPL, right after the product-selection
    ''' values.
    ''' </summary>
    Friend mySklad As Short
    ''' <summary>
    ''' Reaches every report constructor but not ZebraZPL, so it has no effect on the case 37
    ''' output.
    ''' </summary>
    Friend pozivIzPomDok As Boolean
    ''' <summary>
    ''' Passed near the end of every argument list, just before ceKaoMPC.Checked in nearly all of
    ''' them, and also to ZebraZPL.
    ''' </summary>
    Friend myVD As Short
    ''' <summary>
    ''' Used only by case 31, which passes it as the last argument of RMLabeleReport3x4ED.
    ''' </summary>
    Friend myNizSifriZaFiltriranje As String

    ''' <summary>
    ''' Builds exactly one report, chosen by the radio group's position, and then previews it; case
    ''' 37 is the one path that leaves without a preview.
    ''' </summary>
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        ' The discount editor can be empty, and several layouts take its EditValue directly.
        ' Replacing Nothing with decimal zero means they receive 0, and the editor also shows 0
        ' afterwards. For example, with index 1 and a blank field, RMLabeleReport2x4 gets 0D.
        If cePopustPos.EditValue Is Nothing Then
            cePopustPos.EditValue = 0D
        End If
        ' Typed as the IReport interface so that any of the layout classes can be assigned; it
        ' stays Nothing only on the case 37 path.
        Dim _standardReport As DevExpress.XtraReports.IReport = Nothing
        ' SelectedIndex is the item's position, not its EditValue. Positions 0 to 81 each name one
        ' layout, and any other index, such as -1 with nothing selected, falls to Case Else.
        Select Case rgLabele.SelectedIndex
            Case 0
                ' Most layouts use this order: myFAZ, myVS, mySort, the quantity and package
                ' checkboxes, myDT, mySklad, the no-lines checkbox, pozivIzPomDok, myVD, ceKaoMPC.
                ' A new layout must match its constructor's order exactly, because the arguments
                ' are positional.
                _standardReport = New RMLabeleReport3x7(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 1
                ' In this group (2x4, 2x4C, 2x2C2, 2x4V, 2x2M, 2x4FA, 2x1I, 3x6BNC, 3x5QC, 2x4CP)
                ' the discount sits between pozivIzPomDok and myVD. Layouts such as 3x8E, 4x7M and
                ' the 3x8DC variants take it after ceKaoMPC instead.
                _standardReport = New RMLabeleReport2x4(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked)
            Case 2
                _standardReport = New RMLabeleReport(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 3
                _standardReport = New RMLabeleReport12x5(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 4
                _standardReport = New RMLabeleReport3x9(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 5
                _standardReport = New RMLabeleReport4x9(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 6
                ' This family (12x5D, 12x5DM, 12x5DK, 10x4DK and similar) takes
                ' txtTipProizvoda.Text after pozivIzPomDok instead of the no-lines checkbox, so
                ' ceBezCrta has no effect on these layouts.
                _standardReport = New RMLabeleReport12x5D(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 7
                ' 3x13 and 1x12 take neither the no-lines checkbox nor the product-type text.
                _standardReport = New RMLabeleReport3x13(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 8
                _standardReport = New RMLabeleReport1x12(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 9
                _standardReport = New RMLabeleReport4x9A(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 10
                _standardReport = New RMLabeleReport3x8Bar(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 11
                _standardReport = New RMLabeleReport13x5(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 12
                _standardReport = New RMLabeleReport12x5A(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 13
                _standardReport = New RMLabeleReport3x8A(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 14
                ' The only layout given the sort order string, as its final argument.
                _standardReport = New RMLabeleReport3x8K(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked, myOrder)
            Case 15
                _standardReport = New RMLabeleReport3x7I(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 16
                _standardReport = New RMLabeleReport4x8(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 17
                _standardReport = New RMLabeleReport4x9M(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 18
                _standardReport = New RMLabeleReport12x5DM(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 19
                _standardReport = New RMLabeleReport4x9C(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 20
                _standardReport = New RMLabeleReport2x4C(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked)
            Case 21
                _standardReport = New RMLabeleReport2x2C2(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked)
            Case 22
                _standardReport = New RMLabeleReport2x4V(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked)
            Case 23
                _standardReport = New RMLabeleReport3x8S(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 24
                _standardReport = New RMLabeleReport3x8Code(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 25
                _standardReport = New RMLabeleReport4x9E(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 26
                ' The discount comes last here, after ceKaoMPC, unlike the 2x4 group.
                _standardReport = New RMLabeleReport3x8E(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked, cePopustPos.EditValue)
            Case 27
                _standardReport = New RMLabeleReport3x8B(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 28
                _standardReport = New RMLabeleReport4x9B(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 29
                _standardReport = New RMLabeleReport4x9B2(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 30
                _standardReport = New RMLabeleReport4x9BD(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 31
                ' Receives both the discount and the code filter string after ceKaoMPC; no other
                ' case uses myNizSifriZaFiltriranje.
                _standardReport = New RMLabeleReport3x4ED(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked, cePopustPos.EditValue, myNizSifriZaFiltriranje)
            Case 32
                _standardReport = New RMLabeleReport3x8EUR2(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 33
                _standardReport = New RMLabeleReport13x5EUR2(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 34
                _standardReport = New RMLabeleReport12x5DK(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 35
                _standardReport = New RMLabeleReport10x4DK(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 36
                ' Persists the Zebra page's settings before the same editor values are handed to
                ' the constructor below, so the saved settings match what is previewed, even if
                ' building the report then fails.
                Zebra_SnimiPostavke() 'snimi setovanje
                ' The Zebra template layout takes margins, label size, font name and size, the
                ' HTML template text, EAN-13 and Code 128 toggles, a name-length limit, and the
                ' two barcode location/size strings, all read straight from the Zebra tab's
                ' editors.
                _standardReport = New RMLabeleReportZebra1(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked, spinMarginLeft.EditValue, spinMarginRight.EditValue, spinMarginTop.EditValue, spinMarginBottom.EditValue, spinWidth.EditValue, spinHeight.EditValue, cboZebraFont.Text, spinFont.EditValue, txtZebraHTML.Text, chkZebraEAN.Checked, chkZerbaCode128.Checked, spinDuzinaNaziva.EditValue, txtEAN13LokacijaVelicina.Text, txtCode128LokacijaVelicina.Text)
            Case 37
                ' The ZPL route takes a shorter argument list than the report constructors, with
                ' myDT in second place and no pozivIzPomDok or no-lines checkbox; its output does
                ' not go through the preview below.
                ZebraZPL(myFAZ, myDT, myVS, mySort, mySklad, ceKolicinske.Checked, cePaketi.Checked, myVD, ceKaoMPC.Checked, txtTipProizvoda.Text)
                ' Required because _standardReport is still Nothing here; falling through would
                ' pass Nothing to ReportPrintTool.
                Exit Sub
            Case 38
                _standardReport = New RMLabeleReport3x8M(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 39
                _standardReport = New RMLabeleReport12x5DP(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 40
                _standardReport = New RMLabeleReport2x2M(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked)
            Case 41
                _standardReport = New RMLabeleReport3x8F(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            ' Works like case 36 with the A4 tab's editors, plus the horizontal and vertical count
            ' editors as the last two arguments.
            Case 42 'A4
                A4_SnimiPostavke() 'snimi setovanje
                ' Every value here comes from the A4 tab at click time, right after
                ' A4_SnimiPostavke has stored them.
                _standardReport = New RMLabeleReportA4HTML(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked, A4_MarginLeft.EditValue, A4_MarginRight.EditValue, A4_MarginTop.EditValue, A4_MarginBottom.EditValue, A4_Width.EditValue, A4_Height.EditValue, A4_FontName.Text, A4_FontSize.EditValue, A4_HTML.Text, A4_EAN.Checked, A4_CODE128.Checked, A4_MaxDuzina.EditValue, A4_EANLokacijaVelicina.Text, A4_CODE128LokacijaVelicina.Text, A4_Horizonalno.EditValue, A4_Vertiklano.EditValue)
            Case 43
                _standardReport = New RMLabeleReport13x5SS(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 44
                _standardReport = New RMLabeleReport2x4FA(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked)
            Case 45
                _standardReport = New RMLabeleReport13x5DK(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 46
                _standardReport = New RMLabeleReport3x8P(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 47
                _standardReport = New RMLabeleReport7x27P(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 48
                _standardReport = New RMLabeleReport4x6T(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 49
                _standardReport = New RMLabeleReport12x5DD(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 50
                _standardReport = New RMLabeleReport10x4S(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 51
                ' The only layout that also takes the production date and the batch/lot text,
                ' appended after ceKaoMPC.
                _standardReport = New RMLabeleReport2x1I(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked, deDatumProizvodnje.EditValue, txtSarzaLot.Text)
            Case 52
                _standardReport = New RMLabeleReport4x10U(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 53
                _standardReport = New RMLabeleReport3x8P2(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 54
                _standardReport = New RMLabeleReport4x7E(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 55
                _standardReport = New RMLabeleReport3x8AT(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 56
                _standardReport = New RMLabeleReport4x9Tools(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 57
                _standardReport = New RMLabeleReport4x3BL(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 58
                _standardReport = New RMLabeleReport4x7M(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked, cePopustPos.EditValue)
            Case 59
                _standardReport = New RMLabeleReport3x6BNC(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked)
            Case 60
                _standardReport = New RMLabeleReport3x8DC(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked, cePopustPos.EditValue)
            Case 61
                _standardReport = New RMLabeleReport3x8DC2(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked, cePopustPos.EditValue)
            Case 62
                _standardReport = New RMLabeleReport3x8FAIK(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked, cePopustPos.EditValue)
            Case 63
                _standardReport = New RMLabeleReport3x8BM(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 64
                _standardReport = New RMLabeleReport1x6(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 65
                _standardReport = New RMLabeleReport3x5QC(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked)
            Case 66
                _standardReport = New RMLabeleReport2x4CP(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, cePopustPos.EditValue, myVD, ceKaoMPC.Checked)
            Case 67
                _standardReport = New RMLabeleReport3x8EA(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked, cePopustPos.EditValue)
            Case 68
                _standardReport = New RMLabeleReport3x8MXCode(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 69
                _standardReport = New RMLabeleReport3x8MX(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 70
                _standardReport = New RMLabeleReport4x10MX(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 71
                _standardReport = New RMLabeleReport3x8TEIK(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 72
                _standardReport = New RMLabeleReport13x5BA(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 73
                _standardReport = New RMLabeleReport12x5BRB(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 74
                ' The 10x4BC variants here and in cases 80 and 81 belong to the product-type
                ' family, with no no-lines checkbox.
                _standardReport = New RMLabeleReport10x4BC(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 75
                _standardReport = New RMLabeleReport3x8DC3(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked, cePopustPos.EditValue)
            Case 76
                _standardReport = New RMLabeleReport13x5AB(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 77
                _standardReport = New RMLabeleReport12x5PK(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 78
                _standardReport = New RMLabeleReport3x8BH(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 79
                _standardReport = New RMLabeleReport13x5EM(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
            Case 80
                _standardReport = New RMLabeleReport10x4BC2(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case 81
                _standardReport = New RMLabeleReport10x4BC3(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, pozivIzPomDok, txtTipProizvoda.Text, myVD, ceKaoMPC.Checked)
            Case Else
                ' The fallback builds the same layout as case 38, so an out-of-range index still
                ' produces a preview.
                _standardReport = New RMLabeleReport3x8M(myFAZ, myVS, mySort, ceKolicinske.Checked, cePaketi.Checked, myDT, mySklad, ceBezCrta.Checked, pozivIzPomDok, myVD, ceKaoMPC.Checked)
        End Select
        ' The chosen report is wrapped in a print tool, and ShowRibbonPreview opens it in the
        ' DevExpress ribbon preview, from which the user prints or exports.
        Dim _printTool = New ReportPrintTool(_standardReport, False)
        _printTool.ShowRibbonPreview()
    End Sub

    ''' <summary>
    ''' Lets each settings tab drive the layout choice, so that on that tab the print button builds
    ''' the matching layout without a separate pick.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        ' Tab 0 and any index above 3 leave the current selection unchanged.
        If Me.XtraTabControl1.SelectedTabPageIndex = 1 Then
            ' The value is set through EditValue, while btnPrint reads SelectedIndex, so the radio
            ' group's item values must equal their positions for this to reach case 36. For
            ' example, the Zebra tab at index 1 gives value 36, which must be the 37th item.
            rgLabele.EditValue = CShort(36)
        ElseIf Me.XtraTabControl1.SelectedTabPageIndex = 2 Then
            ' Selecting the ZPL tab picks case 37, so Print then sends through ZebraZPL and skips
            ' the preview.
            rgLabele.EditValue = CShort(37)
        ElseIf Me.XtraTabControl1.SelectedTabPageIndex = 3 Then
            ' Picks case 42, the A4 HTML layout, under the same rule that value and position must
            ' agree.
            rgLabele.EditValue = CShort(42) 'za A4
        End If
    End Sub
End Class
