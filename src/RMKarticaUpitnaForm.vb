' Collects parameters for one of four stock reports and opens its print preview: a full or simple
' goods/material card for one article, a min/max report, or a stock-of-material report. The
' `Pozivalac` value passed to the constructor picks the report. On load the form sets a default
' date, localizes and shows or hides controls for that report, fills the unit lookup and fills the
' warehouse grid. The focused grid row supplies `_konto`, the warehouse id that the article lookup
' and every report use. A typed article code is checked against that warehouse; if no name is
' found, a price-list dialog lets the user pick one, and it fills the field back through a
' callback.
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.Xpo.DB
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid


Public Class RMKarticaUpitnaForm

    ''' <summary>
    ''' Warehouse kind, read on load for captions, the default price and the grid contents, and
    ''' again for the help topic, so it must be set before the form is shown.
    ''' </summary>
    Friend myVS As VrsteSkladista
    Dim myArtikalStruktura As ArtikalStruktura
    Private myPozivalac As Pozivalac
    ''' <summary>
    ''' Article code captured when the code box gains focus; Validating compares against it to avoid
    ''' repeating a lookup.
    ''' </summary>
    Dim OLDSifra As String = ""
    ''' <summary>
    ''' Warehouse id from the grid: the first row after PopulateGrid, then whichever row gains
    ''' focus.
    ''' </summary>
    Dim _konto As Short
    ''' <summary>
    ''' Warehouse id used at the last article lookup; starting at -1 ensures the first validation
    ''' always performs a lookup.
    ''' </summary>
    Dim _KontoKodSifre As Short = -1

    Sub New(ByVal poz As Pozivalac)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        myPozivalac = poz
    End Sub

    ''' <summary>
    ''' The help topic depends on warehouse kind and caller; stock of material has a topic only for
    ''' the production warehouse, and other combinations show nothing.
    ''' </summary>
    Private Sub RMKarticaUpitnaForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked

        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                If myPozivalac = Pozivalac.KarticaRM Or myPozivalac = Pozivalac.KarticaRMSimple Then
                    HelpPoziv(121301)
                ElseIf myPozivalac = Pozivalac.MinimumMaximum Then
                    HelpPoziv(121304)
                Else 'stanje materijala
                End If

            Case VrsteSkladista.MaloprodajnoSkladiste
                If myPozivalac = Pozivalac.KarticaRM Or myPozivalac = Pozivalac.KarticaRMSimple Then
                    HelpPoziv(131501)
                ElseIf myPozivalac = Pozivalac.MinimumMaximum Then
                    HelpPoziv(131504)
                Else 'stanje materijala
                End If

            Case VrsteSkladista.ProizvodnoSkladiste
                If myPozivalac = Pozivalac.KarticaRM Or myPozivalac = Pozivalac.KarticaRMSimple Then
                    HelpPoziv(141501)
                ElseIf myPozivalac = Pozivalac.MinimumMaximum Then
                    HelpPoziv(141504)
                ElseIf myPozivalac = Pozivalac.StanjeMaterijala Then
                    HelpPoziv(1415014)
                End If
        End Select
    End Sub

    Private Sub RMKarticaUpitnaForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The date is set only when empty; card reports start at 1 January of the user's year,
        ' while min/max and stock use today.
        If deNaDan.Text = "" Then

            If myPozivalac = Pozivalac.KarticaRM Then
                Me.Height = 486
                deNaDan.EditValue = FMDT("1/1/" & gUserGodina)
            ElseIf myPozivalac = Pozivalac.KarticaRMSimple Then
                deNaDan.EditValue = FMDT("1/1/" & gUserGodina)
            Else 'myPozivalac = Pozivalac.MinimumMaximum Or myPozivalac = Pozivalac.StanjeMaterijala
                Me.Height = 486
                deNaDan.EditValue = FMDT(Now)
            End If
        End If

        Resursi()
        PopulateCBOJM()
        PopulateGrid()

    End Sub

    Private Sub Resursi()

        ' Each caller variant sets its own title, date caption and visible controls; only the
        ' simple card shows the price choice and the proforma option.
        If myPozivalac = Pozivalac.KarticaRM Then
            Me.Text = LR(1696) 'kartica robno materijalnog promata
            lblSifra.Text = LR(181)
            lbnSifra.Text = String.Empty
            lblDoDatum.Text = LR(2748) 'do datuma
            ceSaPredracunima.Visible = False
        ElseIf myPozivalac = Pozivalac.KarticaRMSimple Then
            Me.Text = LR(1696) 'kartica robno materijalnog promata-Simple
            lblSifra.Text = LR(181)
            lbnSifra.Text = String.Empty
            lblDoDatum.Text = LR(2748) 'do datuma
            ceSamoTekuciPeriod.Visible = True
            ceSamoTekuciPeriod.Text = LR(2844)
            rgCijene.Visible = True
            rgCijene.Properties.Items(0).Description = LR(1081) 'nabavna cijena
            rgCijene.Properties.Items(1).Description = LR(1215) 'veleprodajna cijena
            rgCijene.Properties.Items(2).Description = LR(1216) 'maloprodajna cijena
            ' The default price is retail for a retail warehouse and purchase price otherwise.
            If myVS = VrsteSkladista.MaloprodajnoSkladiste Then
                rgCijene.SelectedIndex = 2
            Else
                rgCijene.SelectedIndex = 0
            End If
            ceSaPredracunima.Visible = True
        ElseIf myPozivalac = Pozivalac.MinimumMaximum Then
            Me.Text = LR(1386) 'MIN / MAX
            lblDoDatum.Text = LR(104)
            lblSifra.Visible = False
            lbnSifra.Visible = False
            txtSifra.Visible = False
            ceSaPredracunima.Visible = False
        ElseIf myPozivalac = Pozivalac.StanjeMaterijala Then
            Me.Text = LR(1617) 'Stanje materijala
            lblDoDatum.Text = LR(104)
            lblSifra.Visible = False
            lbnSifra.Visible = False
            txtSifra.Visible = False
            ceSaPredracunima.Visible = False
            lblJM.Visible = True
            cboJM.Visible = True
        End If

        ceSaPredracunima.Text = LR(3173) 'Uključujući i predračune
        btnIzlaz.Text = LR(15, 0) 'Izlaz
        btnPrintaj.Text = LR(160, 0) 'Printaj
        ceDnevnaObrada.Text = LR(1600, -1) 'dnevna obrada
        If myVS = VrsteSkladista.MaloprodajnoSkladiste Then
            colSKL_NAZIV.Caption = LR(1041, -1)
        Else
            colSKL_NAZIV.Caption = LR(1040, -1)
        End If
        colSKL_ID.Caption = "ID"

        ' Users without the Profit right may not see purchase prices, so that option is disabled
        ' and the choice moves to wholesale, overriding the default set above.
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            rgCijene.Properties.Items.Item(0).Enabled = False
            rgCijene.SelectedIndex = 1
        End If

        lblJM.Text = LR(338) 'JM  


    End Sub


    ''' <summary>
    ''' After binding, the first row's id becomes `_konto`, so a report can run without the user
    ''' clicking a warehouse; an empty grid leaves `_konto` unchanged.
    ''' </summary>
    Private Sub PopulateGrid()

        SetHourGlass(True)
        GControl.DataSource = PopulateGridSklad(True, myVS)
        SetHourGlass(False)
        If GView.RowCount > 0 Then
            _konto = CShort(GView.GetRowCellValue(0, colSKL_ID))
        End If

    End Sub

    ''' <summary>
    ''' Builds the unit lookup with keys 0 to 4; the selected key is passed to the stock-of-material
    ''' report, and 0 is the default.
    ''' </summary>
    Private Sub PopulateCBOJM()
        Dim dtJM As New DataTable

        dtJM.Columns.Add("VM", GetType(Int16))
        dtJM.Columns.Add("DM", GetType(String))


        Dim Red = dtJM.NewRow
        Red("VM") = 0S
        Red("DM") = LR(2977)
        dtJM.Rows.Add(Red)

        Red = dtJM.NewRow
        Red("VM") = 1S
        Red("DM") = LR(778) & " " & LR(783)
        dtJM.Rows.Add(Red)

        Red = dtJM.NewRow
        Red("VM") = 2S
        Red("DM") = LR(824) & " " & LR(783)
        dtJM.Rows.Add(Red)

        Red = dtJM.NewRow
        Red("VM") = 3S
        Red("DM") = LR(1779)
        dtJM.Rows.Add(Red)

        Red = dtJM.NewRow
        Red("VM") = 4S
        Red("DM") = LR(2037)
        dtJM.Rows.Add(Red)

        cboJM.Properties.DataSource = dtJM
        cboJM.Properties.ValueMember = "VM"
        cboJM.Properties.DisplayMember = "DM"
        Dim GCV As New LookUpColumnInfo("DM", "DM", 100)
        cboJM.Properties.Columns.Add(GCV)

        cboJM.EditValue = 0S

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        PRINTAJ()
    End Sub

    Private Sub deNaDan_GotFocus(sender As Object, e As EventArgs) Handles deNaDan.GotFocus
        ' `sender` is late-bound here, so SelectAll is resolved at run time on the date editor.
        sender.SelectAll()
    End Sub

    Private Sub PRINTAJ()

        ' Only the full card demands an article code; the simple card passes whatever is in the
        ' box, even an empty string.
        If myPozivalac = Pozivalac.KarticaRM AndAlso String.IsNullOrEmpty(txtSifra.Text) Then
            WarningMessage(LR(1315))
            Exit Sub
        End If

        SetHourGlass(True)
        Dim report As DevExpress.XtraReports.UI.XtraReport
        If myPozivalac = Pozivalac.KarticaRM Then
            report = New RMKartica(txtSifra.Text, _konto, ceDnevnaObrada.Checked, deNaDan.EditValue, myVS)
        ElseIf myPozivalac = Pozivalac.KarticaRMSimple Then
            ' The price option sent to the simple card is the radio index 0 to 2, plus 3 when
            ' proformas are included; for example, wholesale with proformas gives 1 + 3 = 4.
            Dim _PovratOpcijaCB As Integer
            _PovratOpcijaCB = rgCijene.SelectedIndex
            If ceSaPredracunima.Checked Then
                _PovratOpcijaCB = _PovratOpcijaCB + 3
            End If

            report = New RMKarticaSimple(txtSifra.Text, _konto, ceDnevnaObrada.Checked, deNaDan.EditValue, myVS, ceSamoTekuciPeriod.Checked, _PovratOpcijaCB)
        ElseIf myPozivalac = Pozivalac.MinimumMaximum Then
            report = New RMMinMax(_konto, myVS, ceDnevnaObrada.Checked, deNaDan.EditValue)
        Else  'myPozivalac = Pozivalac.StanjeMaterijala
            report = New RMStanjeMaterijala(_konto, deNaDan.EditValue, ceDnevnaObrada.Checked, cboJM.EditValue)
        End If


        ' Show the report's preview.
        Dim tool As PrintTool = New ReportPrintTool(report, False)
        tool.ShowRibbonPreview()
        SetHourGlass(False)

    End Sub

    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus

        ' Remembers the code as it was on entry so Validating can tell whether it changed.
        OLDSifra = NullToPrazno(DirectCast(sender, TextEdit).EditValue)
        sender.SelectAll()

    End Sub

    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged

        ' The first character picks the search mode: "/" catalog number, "*" barcode, "-" name,
        ' otherwise code. The label switches as soon as one character is typed and stays for
        ' longer input.
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/" : lblSifra.Text = LR(340)
                Case "*" : lblSifra.Text = LR(339)
                Case "-" : lblSifra.Text = LR(1118)
                Case Else : lblSifra.Text = LR(181)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181)
            lbnSifra.Text = String.Empty
        End If

    End Sub

    Private Sub txtSifra_Validating(sender As Object, e As CancelEventArgs) Handles txtSifra.Validating

        Dim txt As TextEdit = DirectCast(sender, TextEdit)
        If txt.Text = "" Then
            lbnSifra.Text = String.Empty
            Exit Sub
        Else
            ' Skips the lookup when neither the code nor the warehouse changed since the last one.
            If OLDSifra = txt.EditValue AndAlso _konto = _KontoKodSifre Then
                Exit Sub
            End If
        End If

        ' Records the warehouse of this lookup; the lookup itself uses `_konto`, which
        ' FocusedRowChanged keeps equal to the focused row.
        _KontoKodSifre = GView.GetFocusedRowCellValue(colSKL_ID)

        myArtikalStruktura = GetArtikalNameEx(txt.Text, _konto, False)

        ' No name means no direct match, so the price list opens filtered to this warehouse and
        ' kind, prefilled with the typed text. The text is non-empty here, so `Substring(0, 1)`
        ' cannot fail.
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then

            Dim frm As New CjenovnikForm

            frm.FilterSkladista = _konto
            frm.VrstaSkladista = myVS
            frm.PosiljalacVrijednost = txt.Text
            Select Case txt.Text.Substring(0, 1)
                Case "/"
                    frm.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    frm.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    frm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case Else
                    frm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select

            frm.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack

            ' A cancelled dialog clears the code and sets `e.Cancel`, which keeps focus in the
            ' box.
            If frm.ShowDialog() <> DialogResult.OK Then
                txtSifra.Text = String.Empty
                lblSifra.Text = LR(181)
                lbnSifra.Text = String.Empty
                e.Cancel = True
            End If
            frm.Close()
            frm.Dispose()

        Else
            ' On a match, the typed text is replaced by the canonical code and the name is shown.
            lblSifra.Text = LR(181)
            txt.EditValue = myArtikalStruktura.Sifra
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu
        End If

    End Sub

    ''' <summary>
    ''' Called by the price-list dialog with the chosen article. The code is looked up again against
    ''' the current warehouse, so the label ends up showing the same name Validating would,
    ''' replacing the name passed in.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(Sifra As String, KatBr As String, Naziv As String, JM As String, Vrsta As Short, NazivZaLablu As String, LokacijaOpis As String)
        lblSifra.Text = LR(181)
        lbnSifra.Text = NazivZaLablu
        txtSifra.Text = Sifra
        myArtikalStruktura = GetArtikalNameEx(Sifra, _konto, False)
        lbnSifra.Text = myArtikalStruktura.NazivZaLablu
    End Sub

    Public Enum Pozivalac As Short
        KarticaRM = 0
        MinimumMaximum = 1
        StanjeMaterijala = 2
        KarticaRMSimple = 3
    End Enum

    Private Sub GControl_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GControl.ProcessGridKey
        ' Enter in the warehouse grid moves focus on like Tab instead of being handled by the
        ' grid.
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        ' Keeps `_konto` in step with the focused warehouse row so later lookups and reports use
        ' it.
        _konto = CShort(GView.GetRowCellValue(e.FocusedRowHandle, colSKL_ID))
    End Sub

    Private Sub ceSaPredracunima_CheckedChanged(sender As Object, e As EventArgs) Handles ceSaPredracunima.CheckedChanged
        ' Including proformas forces daily processing on and locks it; unchecking unlocks the box
        ' but leaves it checked.
        If ceSaPredracunima.Checked Then
            ceDnevnaObrada.Checked = True
            ceDnevnaObrada.Enabled = False
        Else
            ceDnevnaObrada.Enabled = True
        End If
    End Sub

End Class
