Public Class GKBlagIzvjestaj
    ''' <summary>
    ''' Brought-forward debit and credit, read from row 0 of table 1. They stay 0 when table 1 is
    ''' absent or empty.
    ''' </summary>
    Private PretDug As Decimal = 0
    Private PretPot As Decimal = 0
    Private PretSaldo As Decimal = 0

    ''' <summary>
    ''' Turnover totals: PRIMITAK and IZDATAK summed over every row of table 0.
    ''' </summary>
    Private PrometDug As Decimal = 0
    Private PrometPot As Decimal = 0
    Private PrometSaldo As Decimal = 0

    ''' <summary>
    ''' Running total is brought-forward plus turnover. For example, 100/40 (saldo 60) plus 30/10
    ''' (saldo 20) gives 130/50 with saldo 80.
    ''' </summary>
    Private UkupnoDug As Decimal = 0
    Private UkupnoPot As Decimal = 0
    Private UkupnoSaldo As Decimal = 0

    Public Sub New(ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal VALUTA As String, ByVal bProtu As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        Dim DS As New DataSet
        Dim GreskaBL As String = ""

        Dim reportClient As New CloudGK.CloudGKClient
        reportClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        reportClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        reportClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            ' The client is closed only on success. A faulted WCF channel is aborted in the catch
            ' block instead, because closing it would throw again.
            DS = reportClient.Report_BlagajnickiIzvjestaj(gFirmaGUID, VN, NALOG, DATNALOG, bProtu)
            reportClient.Close()
        Catch ex As Exception
            reportClient.Abort()
            GreskaBL = ex.ToString
        End Try

        ' This early exit skips the later title assignment, so the error text stays visible.
        If GreskaBL <> "" Then
            txtTitle.Text = GreskaBL
            Exit Sub
        End If

        ' Table 0 is renamed before copying, so the report's dataset receives it under the name
        ' BlagIzvjestajDT.
        DS.Tables(0).TableName = "BlagIzvjestajDT"

        Izvjestaji1.Tables.Clear()
        ' A copy is stored, so the report data survives DS.Dispose below.
        Izvjestaji1.Tables.Add(DS.Tables(0).Copy)

        If DS.Tables.Count > 1 Then
            If DS.Tables(1).Rows.Count > 0 Then
                PretDug = NullToNula(DS.Tables(1).Rows(0).Item("DUG"))
                PretPot = NullToNula(DS.Tables(1).Rows(0).Item("POT"))
                PretSaldo = PretDug - PretPot
            End If
        End If

        If DS.Tables.Count > 0 Then
            If DS.Tables(0).Rows.Count > 0 Then
                For j As Integer = 0 To DS.Tables(0).Rows.Count - 1
                    PrometDug = PrometDug + NullToNula(DS.Tables(0).Rows(j).Item("PRIMITAK"))
                    PrometPot = PrometPot + NullToNula(DS.Tables(0).Rows(j).Item("IZDATAK"))
                Next
                PrometSaldo = PrometDug - PrometPot
            End If
        End If

        UkupnoDug = PretDug + PrometDug
        UkupnoPot = PretPot + PrometPot
        UkupnoSaldo = PretSaldo + PrometSaldo

        txtSubTitle.Text = ""
        ' Subtitle shows the account code and description from table 2, and stays blank without
        ' it.
        If DS.Tables.Count > 2 Then
            If DS.Tables(2).Rows.Count > 0 Then
                txtSubTitle.Text = NullToPrazno(DS.Tables(2).Rows(0).Item("K_KONTO")) & " - " & NullToPrazno(DS.Tables(2).Rows(0).Item("K_OPISKONTA"))
            End If
        End If

        DS.Dispose()

        FixedResursi()

        txtTitle.Text = LR(493, -1)

        txtNalog.Text = VN & " - " & NALOG & " (" & FormatDateTime(DATNALOG, DateFormat.ShortDate) & ")"
        txtValuta.Text = VALUTA

        lblRBR.Text = LR(481, -1)
        lblNalog.Text = LR(489, -1)
        lblDatum.Text = LR(445, -1)
        lblOpis.Text = LR(337, -1)
        lblPrimitak.Text = LR(501, -1)
        lblIzdatak.Text = LR(502, -1)

        lblRekapitulacija.Text = LR(505, -1)
        ' The brought-forward caption is dated the day before DATNALOG.
        lblPrethodni.Text = LR(2747, -1) & " " & FormatDateTime(DateAdd(DateInterval.Day, -1, DATNALOG), DateFormat.ShortDate)
        lblPromet.Text = LR(504, -1) & " " & FormatDateTime(DATNALOG, DateFormat.ShortDate)
        lblUkupno.Text = LR(557, -1) & " " & FormatDateTime(DATNALOG, DateFormat.ShortDate)

        lblPrimitak2.Text = LR(501, -1)
        lblIzdatak2.Text = LR(502, -1)
        lblSaldo2.Text = LR(485, -1)

        lblKontrolisao.Text = LR(1227, -1) & ":"
        lblBlagajnik.Text = LR(1685, -1) & ":"

        fldPrethodniPrimitak.Text = FormatNumber(PretDug, 2)
        fldPrethodniIzdatak.Text = FormatNumber(PretPot, 2)
        fldPrethodniSaldo.Text = FormatNumber(PretSaldo, 2)

        fldPrometSaldo.Text = FormatNumber(PrometSaldo, 2)

        fldUkupnoPrimitak.Text = FormatNumber(UkupnoDug, 2)
        fldUkupnoIzdatak.Text = FormatNumber(UkupnoPot, 2)
        fldUkupnoSaldo.Text = FormatNumber(UkupnoSaldo, 2)

    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        ' A current timestamp is appended after the user's first name and surname initial only
        ' when the company setting asks for dates on documents.
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
