' Members of PolitikeForm that its callers and its other pieces use but none declares.

Partial Public Class PolitikeForm

    ''' <summary>Opens the policies of one kind: 0 customers, 1 suppliers, 2 internal (MyPosiljalac).</summary>
    Public Sub New(ByVal Posiljalac As Integer)
        InitializeComponent()
        MyPosiljalac = Posiljalac
    End Sub

    ''' <summary>Edit and delete need a row in the grid.</summary>
    Private Sub ButtonsEnabled()
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnDelete.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnDelete.Enabled = True
        End If
    End Sub

    ''' <summary>True shows the editor tab over the grid while a policy is entered; False shows the grid again.</summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            xTC.Location = GControl.Location
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnDelete.Visible = False
        Else
            isLockedWindow = False
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnDelete.Visible = True
            GControl.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The policies of this screen's kind from the shared cache (POL_KUPACDOBAVLJAC = MyPosiljalac,
    ''' the kind the policy wizard saves, where the cache carries that column), filtered by myFilter.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim filter As String = myFilter
        If classPolitike.cachePolitike.Columns.Contains("POL_KUPACDOBAVLJAC") Then
            filter = "POL_KUPACDOBAVLJAC = " & MyPosiljalac & If(String.IsNullOrEmpty(filter), "", " AND (" & filter & ")")
        End If
        Dim dv As New DataView(classPolitike.cachePolitike)
        dv.RowFilter = filter
        GControl.DataSource = dv
        ButtonsEnabled()
    End Sub

    ''' <summary>Empties the policy editor for a new entry: no partner, article or group, zero discounts and priority, no dates; active.</summary>
    Private Sub ClearFields()
        For Each ed As Object In New Object() {POL_NAZIV_2, POL_TIPPARTNERA_2, POL_SIFRA_2, POL_GRUPA_2, POL_PROIZVODJAC_2, POL_PARTNER_2,
                                                                                                   POL_VRIJEDIOD_2, POL_VRIJEDIDO_2, POL_TIP_2, POL_RANG_2, POL_MARKA_2, POL_SKLADISTE_2, teVrijediOd, teVrijediDo}
            ed.EditValue = Nothing
        Next
        For Each ed As Object In New Object() {POL_VP_2, POL_MP_2, POL_PRO_2, POL_PRIORITET_2, POL_SUPERPOLJE_2}
            ed.EditValue = 0
        Next
        lbnSifra.Text = String.Empty
        lbnProizvodjac.Text = String.Empty
        lbnPartner.Text = String.Empty
        ceAktivno.Checked = True
    End Sub

    ''' <summary>
    ''' The policies of this screen's kind (PopulateGrid), the options, the saved layout and the
    ''' partner list beside the grid (active partners of the cache, myFilterPartneri).
    ''' </summary>
    Private Sub PolitikeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        If MyTitle <> "" Then Me.Text = MyTitle
        PopulateGrid()
        PopulateComboOpcije()
        LoadUserSettings()
        If classPartneri.cachePartneri IsNot Nothing Then GCPartneri.DataSource = New DataView(classPartneri.cachePartneri, myFilterPartneri, "P_SIFRA", DataViewRowState.CurrentRows)
        isLockedWindow = False
        isLoading = False
    End Sub

    ''' <summary>A new policy in the emptied editor.</summary>
    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ClearFields()
        LockBasicWindow(True)
        isNew = True
        MyID = 0
        POL_NAZIV_2.Focus()
    End Sub

    ''' <summary>Leaves the editor without saving.</summary>
    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        LockBasicWindow(False)
        ButtonsEnabled()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If isLockedWindow Then
            btnOtkazi_Click(sender, e)
        Else
            Sviraj("IZLAZ")
            Close()
        End If
    End Sub

    ''' <summary>
    ''' A report of the focused policy's action: by its id (PoNazivu False) or by its name, all
    ''' policies of that name (True), with the policy's warehouse, as the reports take them.
    ''' </summary>
    Private Sub PrikaziAkciju(ByVal Izvjestaj As Func(Of String, Integer, DevExpress.XtraReports.UI.XtraReport), ByVal PoNazivu As Boolean)
        If GView.FocusedRowHandle < 0 Then Exit Sub
        Dim id As Integer = CInt(GView.GetFocusedRowCellValue(colPolitikaID))
        Dim skladiste As Integer = 0
        Dim red As DataRow = classPolitike.cachePolitike.Rows.Find(id)
        If red IsNot Nothing AndAlso IsNumeric(classPolitike.Prazno2Posto(red("POL_SKLADISTE"))) Then skladiste = CInt(classPolitike.Prazno2Posto(red("POL_SKLADISTE")))
        Dim alat As New DevExpress.XtraReports.UI.ReportPrintTool(Izvjestaj(If(PoNazivu, NullToPrazno(GView.GetFocusedRowCellValue(colNaziv)), CStr(id)), skladiste), False)
        alat.ShowRibbonPreview()
    End Sub

    Private Sub cm_OdlukaAkcija_Click(sender As Object, e As EventArgs) Handles cm_OdlukaAkcija.Click, cm_OdlukaAkcijaNaziv.Click
        PrikaziAkciju(Function(pol, sklad) New RMAkcijaOdlukaReport(pol, CStr(sklad)), sender Is cm_OdlukaAkcijaNaziv)
    End Sub

    Private Sub cm_AkcijskeLabele_Click(sender As Object, e As EventArgs) Handles cm_AkcijskeLabele.Click, cm_AkcijskeLabeleNaziv.Click
        PrikaziAkciju(Function(pol, sklad) New RMLabelePopustReport(sklad, pol), sender Is cm_AkcijskeLabeleNaziv)
    End Sub

    Private Sub cm_AkcijeLabele2x4_Click(sender As Object, e As EventArgs) Handles cm_AkcijeLabele2x4.Click, cm_AkcijeLabele2x4Naziv.Click
        PrikaziAkciju(Function(pol, sklad) New RMLabelePopust2x4(sklad, pol), sender Is cm_AkcijeLabele2x4Naziv)
    End Sub

    ''' <summary>A day of a date editor with the time of a time editor (the wizard's "date H:M:S").</summary>
    Private Shared Function DatumSaVremenom(ByVal datum As Object, ByVal vrijeme As Object, ByVal zadano As Date) As Date
        Dim d As Date = If(datum Is Nothing OrElse IsDBNull(datum), zadano, CDate(datum)).Date
        If vrijeme Is Nothing OrElse IsDBNull(vrijeme) Then Return d
        Return d.Add(CDate(vrijeme).TimeOfDay)
    End Function

    ''' <summary>
    ''' Saves the policy in the editor (POL_ID MyID, 0 for a new one) through classPolitike.Snimi as the
    ''' policy wizard saves its rows: the inverse of Izmjeni, an empty field stored as "%" (every value);
    ''' the name is required. The list then shows the policies again.
    ''' </summary>
    Private Sub Snimi()
        If String.IsNullOrWhiteSpace(POL_NAZIV_2.Text) Then
            WarningMessage(LR(176, -1) & ControlChars.CrLf & " - " & lblNaziv.Text & ControlChars.CrLf & ControlChars.CrLf & LR(352, -1))
            POL_NAZIV_2.Focus()
            Exit Sub
        End If
        Dim DT As DataTable = classPolitike.cachePolitike.Clone
        Dim row As DataRow = DT.NewRow
        row("POL_ID") = MyID
        row("POL_KUPACDOBAVLJAC") = MyPosiljalac
        row("POL_NAZIV") = POL_NAZIV_2.Text
        row("POL_TIPPARTNERA") = classPolitike.Prazno2Posto(POL_TIPPARTNERA_2.EditValue)
        row("POL_PARTNER") = classPolitike.Prazno2Posto(POL_PARTNER_2.Text)
        row("POL_PROIZVODJAC") = classPolitike.Prazno2Posto(POL_PROIZVODJAC_2.Text)
        row("POL_GRUPA") = classPolitike.Prazno2Posto(POL_GRUPA_2.EditValue)
        row("POL_SIFRA") = classPolitike.Prazno2Posto(POL_SIFRA_2.EditValue)
        row("POL_VP") = NullToNula(POL_VP_2.EditValue)
        row("POL_MP") = NullToNula(POL_MP_2.EditValue)
        row("POL_PRO") = NullToNula(POL_PRO_2.EditValue)
        row("POL_PRIORITET") = NullToNula(POL_PRIORITET_2.EditValue)
        row("POL_VRIJEDIOD") = DatumSaVremenom(POL_VRIJEDIOD_2.EditValue, teVrijediOd.EditValue, #1/1/2010#)
        row("POL_VRIJEDIDO") = DatumSaVremenom(POL_VRIJEDIDO_2.EditValue, teVrijediDo.EditValue, #1/1/2099#)
        row("POL_TIP") = CInt(NullToNula(POL_TIP_2.EditValue))
        row("POL_AKTIVNO") = ceAktivno.Checked
        row("POL_DATUM_VRIJEME") = Now
        row("POL_SKLADISTE") = classPolitike.Prazno2Posto(POL_SKLADISTE_2.EditValue)
        row("POL_MARKA") = classPolitike.Prazno2Posto(POL_MARKA_2.Text)
        row("POL_RANG") = classPolitike.Prazno2Posto(POL_RANG_2.Text)
        row("POL_KATEGORIJA") = "%"
        row("POL_SUPERPOLJE") = If(NullToNula(POL_SUPERPOLJE_2.EditValue) <> 0, 1, 0)
        DT.Rows.Add(row)
        Dim klsP As New classPolitike
        klsP.Snimi(DT)
        Sviraj("SNIMI")
        LockBasicWindow(False)
        PopulateGrid()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    ''' <summary>The title-bar help button opens the chapter of this kind of policies: customers (1713), suppliers (1714) or internal (1717).</summary>
    Private Sub PolitikeForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case MyPosiljalac
            Case 0 : HelpPoziv(PoglavljeHelpa.Sifrarnici_PolitikeKupci)
            Case 1 : HelpPoziv(PoglavljeHelpa.Sifrarnici_PolitikeDobavljaci)
            Case Else : HelpPoziv(PoglavljeHelpa.Sifrarnici_InternePolitike)
        End Select
        e.Cancel = True
    End Sub

    ''' <summary>The policies' report by the action's name and a period (PolitikeIzvjestajForm, which prints RMPolitikeReport).</summary>
    Private Sub btnIzvjestaj_Click(sender As Object, e As EventArgs) Handles btnIzvjestaj.Click
        Using f As New PolitikeIzvjestajForm
            f.ShowDialog(Me)
        End Using
    End Sub

End Class
