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

End Class
