' Shows and edits the till settings in the shared gDTPosKasa table, and fills a pump grid from
' background reads. Load decides editability once through MozeMijenjati and binds both grids.
' Ucitaj and Snimi both end by calling InicijalizacijaPosKase and rebinding gDTPosKasa, so the
' grid shows the freshly loaded settings. Pumpe clears dtPumpe and starts a thread whose
' classPumpePOS instance is given this form. Each reading comes back through PumpeTotaliMsg or
' PumpeSondeMsg, which add one row each.
Imports Microsoft.Win32

''' <summary>
''' Parametri rada POS kase ove masine. Izbor prodavnice i kase (registar ELPOSProdavnica, ELPOSKasa,
''' kao InicijalizacijaPosKase) ucitava postavke kase (gDTPosKasa, POS_LoadKasu); izmijenjene postavke
''' se snimaju kroz GetKasa.SnimiKasu i javljaju pozivaocu kroz SetCallBack. Totali i sonde pumpi
''' dolaze od classPumpePOS kroz PumpeTotaliMsg i PumpeSondeMsg.
''' Izmjena je dozvoljena uz sistemsko pravo: SistemskoPravo poslovodje iz POS kase, a -1 znaci
''' pravo prijavljenog korisnika.
''' </summary>
Public Class POSFormUpitna

    Public Enum Pozivalac
        mainForma = 0
        POSForma = 1
    End Enum

    Private myPozivalac As Pozivalac
    ''' <summary>
    ''' A negative value defers to the logged-in user's Sistemski right, 0 refuses changes and any
    ''' positive value allows them.
    ''' </summary>
    Private mySistemskoPravo As Integer
    Private _callBack As SetNapomeneDelegat
    Private dtPumpe As New DataTable("Pumpe")

    Friend WriteOnly Property SetCallBack As SetNapomeneDelegat
        Set(value As SetNapomeneDelegat)
            _callBack = value
        End Set
    End Property

    Public Sub New(ByVal Poziv As Pozivalac, ByVal SistemskoPravo As Integer)
        InitializeComponent()
        myPozivalac = Poziv
        mySistemskoPravo = SistemskoPravo
        ' The order of these columns must match the argument order of the Rows.Add calls in
        ' PumpeTotaliMsg and PumpeSondeMsg.
        dtPumpe.Columns.Add("Vrsta", GetType(String))
        dtPumpe.Columns.Add("Broj", GetType(Short))
        dtPumpe.Columns.Add("Pistolj", GetType(Short))
        dtPumpe.Columns.Add("Gorivo", GetType(String))
        dtPumpe.Columns.Add("Iznos", GetType(Decimal))
        dtPumpe.Columns.Add("Poruka", GetType(String))
    End Sub

    Private Function MozeMijenjati() As Boolean
        ' With 0 this returns False, with 3 it returns True, and with -1 it falls through to the
        ' user's rights.
        If mySistemskoPravo >= 0 Then Return mySistemskoPravo > 0
        Return GetUser.UserRights(gFirmaGUID).Sistemski > 0
    End Function

    Private Sub POSFormUpitna_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnSnimi.Text = LR(162, 0)
        btnIzlaz.Text = LR(56, 1)
        ' Rights are checked only here, so a manager login made after the form opens does not
        ' change this instance.
        GView.OptionsBehavior.Editable = MozeMijenjati()
        btnSnimi.Enabled = MozeMijenjati()
        seProdavnica.EditValue = GetKasa.Skladiste
        seKasa.EditValue = GetKasa.Kasa
        GCPumpe.DataSource = dtPumpe
        PrikaziKasu()
    End Sub

    Private Sub PrikaziKasu()
        GControl.DataSource = gDTPosKasa
    End Sub

    ''' <summary>Upisuje izabranu prodavnicu i kasu u registar i ucitava njene postavke.</summary>
    Friend Sub Ucitaj()
        ' The registry is written before InicijalizacijaPosKase is called, so initialisation runs
        ' after the new store and till are stored.
        Using rk As RegistryKey = Registry.CurrentUser.CreateSubKey(gRegistryName)
            rk.SetValue("ELPOSProdavnica", CShort(NullToNula(seProdavnica.EditValue)).ToString)
            rk.SetValue("ELPOSKasa", CShort(NullToNula(seKasa.EditValue)).ToString)
        End Using
        InicijalizacijaPosKase()
        ' A till the service does not know yet starts as one row of its store and number.
        If gDTPosKasa IsNot Nothing AndAlso gDTPosKasa.Rows.Count = 0 AndAlso gDTPosKasa.Columns.Contains("SPOS_KASA") AndAlso gDTPosKasa.Columns.Contains("SPOS_SKLADISTE") Then
            Dim Red As DataRow = gDTPosKasa.NewRow
            Red("SPOS_SKLADISTE") = CShort(NullToNula(seProdavnica.EditValue))
            Red("SPOS_KASA") = CShort(NullToNula(seKasa.EditValue))
            gDTPosKasa.Rows.Add(Red)
        End If
        ' Rebinding picks up gDTPosKasa even if it now refers to a different table object.
        PrikaziKasu()
    End Sub

    Friend Sub Snimi()
        ' Without rights or a table it returns silently: nothing is saved, no sound plays and the
        ' callback is not raised.
        If Not MozeMijenjati() OrElse gDTPosKasa Is Nothing Then Exit Sub
        GetKasa.SnimiKasu()
        InicijalizacijaPosKase()
        PrikaziKasu()
        Sviraj("SNIMI")
        If _callBack IsNot Nothing Then _callBack.Invoke("Parametri")
    End Sub

    Friend Sub PumpeTotaliMsg(ByVal Pumpa As Short, ByVal Pistolj As Short, ByVal SifraGoriva As String, ByVal Total As Decimal, ByVal msg As String)
        ' A total becomes a row such as "Total", pump 2, nozzle 1, fuel code, total and message.
        dtPumpe.Rows.Add("Total", Pumpa, Pistolj, SifraGoriva, Total, msg)
    End Sub

    Friend Sub PumpeSondeMsg(ByVal Sonda As Short, ByVal SifraGoriva As String, ByVal Zapremina As Decimal, ByVal TCZapremina As Decimal, ByVal Prazno As Decimal, ByVal Visina As Decimal, ByVal Voda As Decimal, ByVal Temperatura As Decimal, ByVal msg As String)
        ' Only the volume is kept, in the Iznos column, and Pistolj is 0; TCZapremina, Prazno,
        ' Visina, Voda and Temperatura are not stored.
        dtPumpe.Rows.Add("Sonda", Sonda, 0, SifraGoriva, Zapremina, msg)
    End Sub

    Private Sub Pumpe(ByVal Totali As Boolean)
        ' Each click discards the earlier readings before the new read starts.
        dtPumpe.Rows.Clear()
        Dim p As New classPumpePOS(Me, "posformupitna")
        Dim t As New Threading.Thread(New Threading.ThreadStart(Sub()
                                                                    If Totali Then
                                                                        p.OsvjeziTotale(1)
                                                                    Else
                                                                        p.OsvjeziSonde()
                                                                    End If
                                                                End Sub))
        t.Name = If(Totali, "Totali", "Sonde")
        ' As a background thread it does not keep the process alive when the application exits.
        t.IsBackground = True
        t.Start()
    End Sub

    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj.Click
        Ucitaj()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnTotali_Click(sender As Object, e As EventArgs) Handles btnTotali.Click
        Pumpe(True)
    End Sub

    Private Sub btnSonde_Click(sender As Object, e As EventArgs) Handles btnSonde.Click
        Pumpe(False)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
End Class
