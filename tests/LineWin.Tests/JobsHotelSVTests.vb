Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The jobs of the HOTEL, SV (vehicle service), REAL (real estate) and BUILD pages not run before: the main window
' started as after sign-in, the page's licence flag given, the ribbon click of MainForm opens the screen, the screen
' takes two new items and once a mistake its code checks, and the stand-in cloud server (stubs/CloudServer, in-process
' on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsHotelSVTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        ' The code lists' local copies in a folder of these tests' own (the tests of other parts keep theirs).
        gMyDocFolder = Dokumenti.Value & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ''' <summary>A seed folder with the company's retail warehouses (the program has no save of a warehouse).</summary>
    Private Shared Function Skladista() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsHotelSVSeed")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "Sklad.xml"), "<Sklad><tblSklad><SKL_ID>10</SKL_ID><SKL_NAZIV>Recepcija</SKL_NAZIV><SKL_VRSTA_SKLADISTA>2</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad>" &
                          "<tblSklad><SKL_ID>11</SKL_ID><SKL_NAZIV>Minibar</SKL_NAZIV><SKL_VRSTA_SKLADISTA>2</SKL_VRSTA_SKLADISTA><SKL_AKTIVNO>true</SKL_AKTIVNO></tblSklad></Sklad>")
        Return folder
    End Function

    Private Shared ReadOnly Dokumenti As New Lazy(Of String)(Function()
                                                                 Dim d = Path.Combine(Path.GetTempPath(), "JobsHotelSVDocs")
                                                                 If Directory.Exists(d) Then Directory.Delete(d, True)
                                                                 Return d
                                                             End Function)

    ''' <summary>Lets the main window's code-list loads on worker threads finish.</summary>
    Private Shared Sub SacekajUcitavanja()
        Dim najvise, io, slobodno As Integer
        Threading.ThreadPool.GetMaxThreads(najvise, io)
        Sacekaj(5)
        SacekajDok(Function()
                       Threading.ThreadPool.GetAvailableThreads(slobodno, io)
                       Return najvise - slobodno <= 1
                   End Function)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SacekajUcitavanja()
        server.Stop()
    End Sub

    ''' <summary>The main window as the program starts it for the signed-in user, then the licence flags of the pages.</summary>
    Private Shared Function Glavna() As MainForm
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        ZatvoriPoruke(Sub() f.Show())
        GL_HOTEL = 1 : GL_REAL = 1 : GL_BUILD = 1 : GL_SERVISI = 1
        f.DefinicijaPravaPoLicenci()
        SacekajUcitavanja()
        Return f
    End Function

    Private Shared Function Redovi(ByVal g As DevExpress.XtraGrid.Views.Grid.GridView) As List(Of DataRow)
        Return Enumerable.Range(0, g.RowCount).Select(Function(r) g.GetDataRow(r)).ToList()
    End Function

    ''' <summary>The hotel property the hotel screens work on, saved and made the front desk through the property list.</summary>
    Private Shared Sub Hotel(ByVal f As MainForm)
        Dim o = Otvori(Of ObjektiForm)(f, f.rpHOTEL, f.hotObjekti)
        Klik(o.btnNovi)
        o.txtID.Text = "1"
        o.txtNaziv.Text = "Hotel Jadran"
        o.cboKonto.EditValue = "10"
        o.cboKontoMini.EditValue = "11"
        Klik(o.btnPrintaj)
        o.GView.FocusedRowHandle = 0
        Klik(o.btnIzmjeni)
        Klik(o.cmdDefault)
        o.Close()
    End Sub

    ''' <summary>The room types and categories of the property, saved through their own screen.</summary>
    Private Shared Sub TipoviKategorije(ByVal f As MainForm)
        For Each par In {({"DBL", "Dvokrevetna"}), ({"LUX", "Lux"})}
            Dim s = Otvori(Of SobeTipoviForm)(f, f.rpHOTEL, If(par(0) = "DBL", f.hotTipoviSoba, f.hotKategorijeSoba))
            s.txtID.Text = par(0)
            s.txtNaziv.Text = par(1)
            Klik(s.btnSnimi)
            s.Close()
        Next
    End Sub

    <Fact>
    Public Sub HotelSobeSavesTwoRoomsOfThePropertyAndWarnsOfAMissingType()
        Using f = Glavna()
            Hotel(f)
            TipoviKategorije(f)
            Dim s = Otvori(Of SobeForm)(f, f.rpHOTEL, f.hotSobe)
            For Each par In {({"101", "2"}), ({"102", "3"})}
                Klik(s.btnNovi)
                s.txtBroj.Text = par(0)
                s.cboTip.EditValue = "DBL"
                s.cboKat.EditValue = "LUX"
                s.seKapacitet.EditValue = CInt(par(1))
                s.seEtaza.EditValue = 1
                Klik(s.btnSnimi)
            Next
            Klik(s.btnNovi)
            s.txtBroj.Text = "103"
            s.cboKat.EditValue = "LUX"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
            Klik(s.btnIzlaz)
            s = Otvori(Of SobeForm)(f, f.rpHOTEL, f.hotSobe)
            Dim sobe = Redovi(s.GView)
            Assert.Equal({"101", "102"}, sobe.Select(Function(r) CStr(r("Broj"))).OrderBy(Function(x) x))
            Assert.Equal(3, CInt(sobe.Single(Function(r) CStr(r("Broj")) = "102")("Kapacitet")))
            Assert.Equal(2, sobe.Select(Function(r) CInt(r("ID"))).Distinct().Count())
            s.Close()
        End Using
    End Sub

End Class
