Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The documents' contract look-up behind its licence options: under SlobodniUgovori the supplier order's and the
' calculation's look-up offers every supplier's contract in force on the document's day (CloudRM PopulateTenderiZaRobno,
' kind 1), under ZENDELOR a supplier order's line takes its contract's retail price (MPC). Each test grants its option
' (JobsLicencaTests.SaLicencom) and takes it back; the stand-in server answers from the kept contracts (Tenderi.vb): the
' goods tests' seed (JobsUpitiTests.Podaci) with D1's contract UG-1 and D2's UG-2 from 1 March and 1 April, D1's UG-3
' ended on 31 May and K1's customer contract UG-4, UG-1 and UG-2 each with a line of A1 and of A2.
Public Class JobsLicenca7Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly junij As Date

    Public Sub New()
        Prijavi()
        junij = New Date(gUserGodina, 6, 1)
        Dim folder = JobsUpitiTests.Podaci()
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(porodica)
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        Dim dan = Function(m As Integer, d As Integer) New Date(gUserGodina, m, d).ToString("yyyy-MM-ddT00:00:00")
        pisi("TenderiZag", "tblTenderiZag", {"UG_ID", "UG_BROJUGOVORA", "UG_NASLOV", "UG_DATUMUGOVORA", "UG_ZAVRSETKA", "UG_STATUSUGOVORAID", "UG_ZAKUPACID", "UG_TIP"},
             {New Object() {1, "UG-1", "Mlijeko", dan(3, 1), Nothing, 1, "D1", 1}, New Object() {2, "UG-2", "Pekara", dan(4, 1), Nothing, 1, "D2", 1},
              New Object() {3, "UG-3", "Stari", dan(3, 1), dan(5, 31), 1, "D1", 1}, New Object() {4, "UG-4", "Kupac", dan(3, 1), Nothing, 1, "K1", 0}})
        pisi("TenderiSta", "tblTenderiSta", {"UGS_ID", "UG_ID", "UGS_SIFRA", "UGS_UGOVORENAVPC", "UGS_UGOVORENAMPC", "UGS_POPUSTPOS_IZNOS", "UGS_TIPPOPUSTA"},
             {New Object() {1, 1, "A1", "9", "18", "0", 0}, New Object() {2, 1, "A2", "4", "9", "0", 0},
              New Object() {3, 2, "A1", "8", "16", "25", 0}, New Object() {4, 2, "A2", "3", "7", "0", 0}})
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        JobsUpitiTests.Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
    End Sub

    ''' <summary>The contracts the look-up offers, by their display text.</summary>
    Private Shared Function Ponudjeno(ByVal l As DevExpress.XtraEditors.GridLookUpEdit) As String()
        Return CType(l.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("DM"))).OrderBy(Function(x) x).ToArray()
    End Function

    ''' <summary>A supplier order of D1 on the day, saved, then opened for editing (which fills its contract look-up).</summary>
    Private Shared Sub NovaNarudzba(ByVal nar As NarudzbeDobavForm, ByVal datum As Date)
        Klik(nar.btnNovoZaglavlje)
        JobsNarudzbeTests.Unesi(nar.txtDobavljac, "D1")
        nar.deDatum.EditValue = datum
        nar.LookUpSkladista.EditValue = 1
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
        Assert.True(SacekajDok(Function() CInt(nar.GVZag.GetFocusedRowCellValue(nar.colRMZ_ID)) > 0 AndAlso nar.btnIzmjeniZaglavlje.Enabled))
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnIzmjeniZaglavlje)))
    End Sub

    ' SlobodniUgovori: a supplier order of D1 on 1 June, opened for editing, offers D1's UG-1 and D2's UG-2 (not the ended
    ' UG-3 nor the customer's UG-4); one of 1 February, before any contract, offers none and is skipped by Tab.
    <Fact>
    Public Sub SupplierOrderOffersEverySuppliersContractInForceUnderSlobodniUgovori()
        JobsLicencaTests.SaLicencom("SlobodniUgovori",
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
                    NovaNarudzba(nar, junij)
                    Assert.Equal({"UG-1 Mlijeko", "UG-2 Pekara"}, Ponudjeno(nar.GLETenderi))
                    Assert.True(nar.GLETenderi.TabStop)
                    Klik(nar.btnOtkaziZag)
                    NovaNarudzba(nar, New Date(gUserGodina, 2, 1))
                    Assert.Empty(Ponudjeno(nar.GLETenderi))
                    Assert.False(nar.GLETenderi.TabStop)
                    ZatvoriPoruke(Sub() nar.Close())
                End Using
            End Sub)
    End Sub

    ' SlobodniUgovori: a calculation of D1 (VP Kalkulacije) dated 1 February offers no contract; dated 1 June its supplier's
    ' look-up offers UG-1 and UG-2; with D2's UG-2 chosen and the header saved, A1 takes its contract's 0.80 less 10 % and
    ' A2 its 0.30.
    <Fact>
    Public Sub CalculationOffersEverySuppliersContractAndTakesItsPricesUnderSlobodniUgovori()
        JobsLicencaTests.SaLicencom("SlobodniUgovori",
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim k = Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije)
                    JobsNarudzbeTests.Ucitana(k)
                    Assert.True(SacekajDok(Function() k.GCZag.DataSource IsNot Nothing))
                    Klik(k.btnNovoZaglavlje)
                    k.deDatum.EditValue = New Date(gUserGodina, 2, 1)
                    ZatvoriPoruke(Sub() JobsNarudzbeTests.Unesi(k.txtDobavljac, "D1"))
                    Assert.Empty(Ponudjeno(k.GLETenderi))
                    Assert.False(k.GLETenderi.TabStop)
                    k.deDatum.EditValue = junij
                    ZatvoriPoruke(Sub() JobsNarudzbeTests.Unesi(k.txtDobavljac, "D1"))
                    Assert.Equal({"UG-1 Mlijeko", "UG-2 Pekara"}, Ponudjeno(k.GLETenderi))
                    k.GLETenderi.EditValue = 2
                    ZatvoriPoruke(Sub() JobsNarudzbeTests.Unesi(k.txtKontoPar, "4320"))
                    ZatvoriPoruke(Sub() JobsNarudzbeTests.Unesi(k.txtKontoUlazniPDV, "2700"))
                    ZatvoriPoruke(Sub() JobsNarudzbeTests.Unesi(k.txtFakturaDobav, "F-1"))
                    k.txtBroj.Text = "1"
                    k.deDatumFaktura.EditValue = junij
                    k.ceNetoFaktVrijednostEUR.EditValue = 10D
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
                    Assert.True(SacekajDok(Function() CInt(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID)) > 0 AndAlso k.btnNovaStavka.Enabled))
                    Sacekaj(10)
                    ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
                    For Each s In {({"A1", 8D, 6D}), ({"A2", 3D, 3D})}
                        ZatvoriPoruke(Sub() JobsNarudzbeTests.Unesi(k.txtSifraA, CStr(s(0))))
                        Assert.Equal({CDec(s(1)), CDec(s(2))}, {CDec(k.ceFCA.EditValue), CDec(k.ceNetoFCA.EditValue)})
                    Next
                    ZatvoriPoruke(Sub() k.Close())
                End Using
            End Sub)
    End Sub

    ' ZENDELOR: a supplier order of D1 on 1 June offers only D1's UG-1; chosen and saved, its lines A1 and A2 take the
    ' contract's MPC (1.80, 0.95); a line without quantity is refused.
    <Fact>
    Public Sub SupplierOrderLineTakesTheContractedMPCUnderZENDELOR()
        JobsLicencaTests.SaLicencom("ZENDELOR",
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim nar = JobsNarudzbeTests.Dobavljaca(f, f.rpVP, f.btnVPNaruzbeDobavljaca)
                    NovaNarudzba(nar, junij)
                    Assert.Equal({"UG-1 Mlijeko"}, Ponudjeno(nar.GLETenderi))
                    nar.GLETenderi.EditValue = 1
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiZag)))
                    Sacekaj(10)
                    For Each s In {({"A1", 18D}), ({"A2", 9D})}
                        Klik(nar.btnNovaStavka)
                        Assert.True(JobsNarudzbeTests.Unesi(nar.txtSifra, CStr(s(0))))
                        Assert.Equal(CDec(s(1)), CDec(nar.ceCijenaValuta.EditValue))
                        Assert.Equal("Iz Tendera/Ugovora", nar.lblNacinNC.Text)
                        If CStr(s(0)) = "A1" Then Assert.Equal(1, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
                        nar.ceKolicina.EditValue = 3D
                        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(nar.btnSnimiSta)))
                    Next
                    Assert.True(SacekajDok(Function() nar.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(nar.GVSta.GetRowCellValue(i, nar.colRMS_ID)) > 0)))
                    ZatvoriPoruke(Sub() nar.Close())
                End Using
            End Sub)
    End Sub

End Class
