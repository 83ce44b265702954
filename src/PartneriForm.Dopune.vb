' Members of PartneriForm that its callers and its other pieces use but none declares.

Partial Public Class PartneriForm

    ''' <summary>How the list is opened: from the menu, as a picker for another screen, or for employees.</summary>
    Public Enum PoziviPartnerForm
        Meni = 0
        FormaPoziv = 1
        Radnici = 2
    End Enum

    ''' <summary>The way this list was opened (a PoziviPartnerForm value; callers pass 0, 1 or 2).</summary>
    Private mojPoziv As PoziviPartnerForm

    Public Sub New(ByVal Poziv As Integer)
        InitializeComponent()
        mojPoziv = CType(Poziv, PoziviPartnerForm)
    End Sub

    ''' <summary>The text of the caller's field: the code (or name) to find in the list.</summary>
    Public Property PosiljalacVrijednost() As String
        Get
            Return _PosiljalacVrijednost
        End Get
        Set(ByVal value As String)
            _PosiljalacVrijednost = value
        End Set
    End Property

    Public WriteOnly Property SetPartnerCallBack() As SetPartnerDelegat
        Set(ByVal value As SetPartnerDelegat)
            _SetPartnerCallBack = value
        End Set
    End Property

    Public WriteOnly Property SetPartnerPuniCallBack() As SetPartnerPuniDelegat
        Set(ByVal value As SetPartnerPuniDelegat)
            _SetPartnerPuniCallBack = value
        End Set
    End Property

    Public WriteOnly Property SetPrimalacCallBack() As SetPrimalacOpisDelegat
        Set(ByVal value As SetPrimalacOpisDelegat)
            _SetPrimalacCallBack = value
        End Set
    End Property

    ''' <summary>
    ''' The list of the partner cache; opened for the employees (btnPLAZaposleni's PartneriFormMode.Radnici) it shows
    ''' the partners of type 256 (the options' "all" clears the filter).
    ''' </summary>
    Private Sub PartneriForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If mojPoziv = PoziviPartnerForm.Radnici Then myFilter = "P_TIP = '256'"
        ' The city look-up that Snimi reads (P_GRADID, G_GRADIME): the cities of the code list, as MojaFirmaForm's.
        LookUpGrad.Properties.DataSource = classDrzaveKantoniOpcine.PopulateLookupGradEx()
        LookUpGrad.Properties.ValueMember = "GRAD_ID"
        LookUpGrad.Properties.DisplayMember = "G_GRADIME"
        PopulateGrid()
    End Sub

    ''' <summary>Binds the grid to a view of the partner cache with the current filter (myFilter).</summary>
    Private Sub PopulateGrid()
        dvMain = New DataView(classPartneri.cachePartneri, myFilter, "P_SIFRA", DataViewRowState.CurrentRows)
        GCC.DataSource = dvMain
        lblCount.Text = dvMain.Count
        ButtonsEnabled()
    End Sub

    ''' <summary>Edit, delete and print need a row in the grid.</summary>
    Private Sub ButtonsEnabled()
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' True shows the editor panel over the grid (Printaj saves, Izlaz cancels); False shows the
    ''' grid again.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            pnl.Location = GCC.Location
            GCC.Visible = False
            pnl.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
            txtSifra.Focus()
        Else
            isLockedWindow = False
            GCC.Visible = True
            pnl.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            GCC.Focus()
        End If
    End Sub

    ''' <summary>The number rounded to the given decimals (map coordinates).</summary>
    Private Function DoubleFormat(ByVal broj As Double, ByVal decimala As Integer) As Double
        Return Math.Round(broj, decimala)
    End Function

    ''' <summary>The address label (ALFiskAdresarReport) of the focused partner; isDirect prints without a preview.</summary>
    Private Sub Printaj_Adresu(ByVal isDirect As Boolean)
        If GView.FocusedRowHandle < 0 Then Exit Sub
        PrintajAdresuPartnera(NullToPrazno(GView.GetFocusedRowCellValue(colP_SIFRA)), isDirect)
    End Sub

    ''' <summary>The address labels of every partner the grid shows, one after another.</summary>
    Private Sub Printaj_Adrese(ByVal isDirect As Boolean)
        For i As Integer = 0 To GView.RowCount - 1
            PrintajAdresuPartnera(NullToPrazno(GView.GetRowCellValue(i, colP_SIFRA)), isDirect)
        Next
    End Sub

    ''' <summary>
    ''' One partner's name, street and ZIP with city (its record) on the address report, as
    ''' FiskalizacijaForm prints an address; no contract or device number here.
    ''' </summary>
    Private Sub PrintajAdresuPartnera(ByVal Sifra As String, ByVal isDirect As Boolean)
        If Sifra = "" Then Exit Sub
        Dim alat As DevExpress.XtraReports.UI.ReportPrintTool
        Using p As New classPartneri(Sifra)
            alat = New DevExpress.XtraReports.UI.ReportPrintTool(New ALFiskAdresarReport(p.Naziv, p.Ulica, p.Zip & " " & p.GradIme, "", "", ""), False)
        End Using
        If isDirect Then
            alat.Print()
        Else
            alat.ShowRibbonPreview()
            alat.PreviewRibbonForm.BringToFront()
        End If
    End Sub

    ''' <summary>Empties the editor panel for a new partner: every editor blank (numbers 0, which Snimi stores), active, a legal entity.</summary>
    Private Sub ClearFields(ByVal kontejner As Control)
        For Each c As Control In kontejner.Controls
            If TypeOf c Is DevExpress.XtraEditors.CalcEdit OrElse TypeOf c Is DevExpress.XtraEditors.SpinEdit Then
                CType(c, DevExpress.XtraEditors.TextEdit).EditValue = 0D
            ElseIf TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                CType(c, DevExpress.XtraEditors.TextEdit).EditValue = Nothing
            Else
                ClearFields(c)
            End If
        Next
    End Sub

    ''' <summary>A new partner in the editor panel.</summary>
    Private Sub Novi()
        If Not btnNovi.Visible Then Exit Sub
        LockBasicWindow(True)
        ClearFields(pnl)
        ceAktivno.Checked = True
        cePravno.Checked = True
        ' Snimi stores these two as they are: no debt limit kind (0, as MaxDugTip reads an empty one) and no web partner.
        cboVrstaMaxDuga.EditValue = 0S
        LookUpWebPartner.EditValue = String.Empty
        txtSifra.Enabled = True
        isNew = True
        txtSifra.Focus()
    End Sub

    ''' <summary>The focused partner of the list (or of the cards) in the editor panel; its code stays fixed.</summary>
    Private Sub Izmjeni()
        Dim sifra As String = FokusiranaSifra()
        If Not btnIzmjeni.Enabled OrElse sifra = "" Then Exit Sub
        LockBasicWindow(True)
        ClearFields(pnl)
        LoadFields(sifra)
        isNew = False
        txtSifra.Enabled = False
        txtNaziv.Focus()
    End Sub

    Private Function FokusiranaSifra() As String
        If CardView Is GCC.MainView Then Return NullToPrazno(CardView.GetFocusedRowCellValue(crdP_SIFRA))
        Return NullToPrazno(GView.GetFocusedRowCellValue(colP_SIFRA))
    End Function

    ''' <summary>
    ''' Opened as a picker (PoziviPartnerForm.FormaPoziv): the focused partner goes back through the
    ''' callbacks the caller set and the list closes with OK; otherwise the partner is opened for a change.
    ''' </summary>
    Private Sub Odaberi()
        If mojPoziv <> PoziviPartnerForm.FormaPoziv Then
            Izmjeni()
            Exit Sub
        End If
        Dim sifra As String = FokusiranaSifra()
        If sifra = "" Then Exit Sub
        Using p As New classPartneri(sifra)
            If _SetPartnerCallBack IsNot Nothing Then _SetPartnerCallBack.Invoke(sifra, p.Naziv)
            If _SetPartnerPuniCallBack IsNot Nothing Then _SetPartnerPuniCallBack.Invoke(sifra, p.Naziv, p.PDVKnjigaKUF, p.PDVKnjigaKIF, p.USistemuPDV, p.DrzavaPartnera = GetFirma.DrzavaID,
                                                                                          p.Upozorenje, p.TIP, p.IsZabranjeneFakture, p.DogovoreniDPO)
        End Using
        If _SetPrimalacCallBack IsNot Nothing Then _SetPrimalacCallBack.Invoke(sifra, classPartneri.GetPartnerOsnovniInfo(sifra))
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    ''' <summary>While a partner is entered the button carries LR(162) and saves; otherwise it prints the list.</summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            Snimi()
        Else
            PrintajLink(PrintableComponent1, LookAndFeel)
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Close()
        End If
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown, CardView.KeyDown
        If e.KeyCode = Keys.Enter Then Odaberi()
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then Odaberi()
    End Sub

    Private Sub CardView_MouseDown(sender As Object, e As MouseEventArgs) Handles CardView.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 Then Odaberi()
    End Sub

    ''' <summary>The bank-account captions follow the partner type, as LoadFields sets them (an employee's are his accounts).</summary>
    Private Sub TipPartnera_CheckedChanged(sender As Object, e As EventArgs) Handles cePravno.CheckedChanged, ceFizicko.CheckedChanged, ceZaposleni.CheckedChanged
        If ceZaposleni.Checked Then
            lblRacun1.Text = LR(1441)
            lblRacun2.Text = LR(1442)
        Else
            lblRacun1.Text = LR(223) & " 1"
            lblRacun2.Text = LR(223) & " 2"
        End If
    End Sub

    ''' <summary>
    ''' Deletes the focused partner on the server (CloudSifrarnici Brisi_Partneri) after a yes, as the
    ''' other code lists delete: an answer lists the message numbers of the records that still use the
    ''' partner (nothing is deleted); otherwise the partner leaves the cache and the list.
    ''' </summary>
    Private Sub Brisi()
        Dim sifra As String = FokusiranaSifra()
        If Not btnBrisi.Enabled OrElse sifra = "" Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & sifra & " - " & NullToPrazno(classPartneri.GetPartnerNaziv(sifra)), "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Dim odgovor As String
        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            odgovor = ws.Brisi_Partneri(gFirmaGUID, sifra)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("PartneriForm-Brisi", ex.ToString)
            Exit Sub
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then
            WarningMessage(LR(432) & vbCrLf & String.Join(vbCrLf, odgovor.Split("|"c).Select(Function(n) " - " & If(IsNumeric(n), LR(CInt(n)), n))) & vbCrLf & LR(433))
            Exit Sub
        End If
        Dim red As DataRow = classPartneri.cachePartneri.Rows.Find(sifra)
        If red IsNot Nothing Then classPartneri.cachePartneri.Rows.Remove(red)
        classPartneri.cachePartneri.AcceptChanges()
        PopulateGrid()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

End Class
