Imports System.IO
Imports LineWin

' The goods jobs that a licence option changes (CipeleSlobodno on a transfer's serial numbers, CyteRen on a retail storno), run
' behind it: the stand-in licence server refuses, so each test grants its option itself (modMain's set of options) and takes it
' back; the main window opens the job, the stand-in cloud server (stubs/CloudServer) keeps what was saved. The seed is
' JobsUpitiTests' (warehouses 1 and 4 wholesale, 2 retail, K1, A1 and A2 with their prices) with the payment methods and the
' serial numbers received on warehouse 1 (S-1 of A1, S-2 twice of A2).
Public Class JobsLicenca9Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly staro As Integer()

    Public Sub New()
        Prijavi()
        Dim folder = JobsUpitiTests.Podaci()
        For Each p In {({"NaciniPlacanja", "tblNaciniPlacanja", "NP_ID,NP_NAZIV,NP_TIP,NP_AKTIVNO", "1,Gotovina,0,1", "2,Virman,3,1"}),
                       ({"SerBr", "tblSerBr", "SB_ID,SB_SIFRA,SB_SERBR,SB_SKLAD,SB_ULAZ,SB_IZLAZ,SB_TIP,SB_ZAGID", "1,A1,S-1,1,1,0,0,0", "2,A2,S-2,1,2,0,0,0"})}
            Dim ds As New DataSet(p(0))
            Dim t = ds.Tables.Add(p(1))
            For Each k In p(2).Split(","c)
                t.Columns.Add(k)
            Next
            t.Rows.Add(p(3).Split(","c)) : t.Rows.Add(p(4).Split(","c))
            ds.WriteXml(Path.Combine(folder, p(0) & ".xml"), XmlWriteMode.IgnoreSchema)
        Next
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        JobsUpitiTests.Ucitaj()
        classNaciniPlacanja.QueueNaciniPlacanja(1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        GL_ROBNO = staro(0) : GL_PRO = staro(1)
        server.Stop()
    End Sub

    ''' <summary>The serial numbers a grid of the serial-number screen lists, as "number|quantity".</summary>
    Private Shared Function Brojevi(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView) As String
        Return String.Join(",", Enumerable.Range(0, v.RowCount).Select(Function(i) CStr(v.GetRowCellValue(i, "SB_SERBR")) & "|" & CDec(v.GetRowCellValue(i, "SB_STANJE")).ToString("0")))
    End Function

    ' CipeleSlobodno: VP Prijenosnice, a transfer of A1 1 and A2 2 from warehouse 1 to 4, its lines' serial numbers (cm_SerBrStavke
    ' -> EvidencijaSerBrPrenosnice): S-1, in stock on warehouse 1, is taken without the option; X-9, in no stock, is refused without
    ' it and taken with it (twice on A2's line); saved, the screen opened again lists each line's own, and warehouse 1 keeps S-2 only.
    <Fact>
    Public Sub TransfersTypedSerialNumbersAreTakenUnderCipeleSlobodno()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvori(Of PrijenosniceForm)(f, f.rpVP, f.btnVPPrijenosnice)
            h = p.Handle
            JobsPOSTests.Ucitana(p)
            Assert.True(SacekajDok(Function() p.GCZag.DataSource IsNot Nothing))
            Klik(p.btnNovoZaglavlje)
            p.txtBroj.Text = "1"
            p.deDatum.EditValue = Today
            p.cboKonto2.EditValue = 4S
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso CInt(p.GVZag.GetFocusedRowCellValue(p.colRMZ_OTAC_ID)) > 0))
            ZatvoriPoruke(Sub() Klik(p.btnNovaStavka))
            For Each s In {({"A1", 1D}), ({"A2", 2D})}
                JobsPOSTests.Unesi(p.txtSifra, CStr(s(0)))
                p.ceKolicina.EditValue = s(1)
                JobsPOSTests.Unesi(p.ceKolicina, CStr(s(1)))
                ' The source warehouse has no stock of it: moving more than the stock (yes).
                JobsKnjizenjeTests.Odgovori(Sub() Klik(p.btnSnimiSta))
            Next
            Assert.True(SacekajDok(Function() p.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(p.GVSta.GetRowCellValue(i, p.colRMS_OTACID)) > 0)))
            p.GVSta.FocusedRowHandle = p.GVSta.LocateByValue(0, p.colRMS_SIFRA, "A1")
            Dim evidencija = Function() As EvidencijaSerBrPrenosnice
                                 p.cm_SerBrStavke.PerformClick()
                                 Dim e = f.MdiChildren.OfType(Of EvidencijaSerBrPrenosnice)().Single()
                                 Dim he = e.Handle
                                 JobsPOSTests.Ucitana(e)
                                 Assert.True(SacekajDok(Function() e.GVSta.RowCount = 2 AndAlso JobsPOSTests.Polje(Of DataTable)(e, "dtSerBr2") IsNot Nothing))
                                 Return e
                             End Function
            Dim sb = evidencija()
            ' A line as a person clicks it (A1's is focused as the screen opens; each step below moves to the other line, whose numbers it lists).
            Dim linija = Sub(sifra As String) sb.GVSta.FocusedRowHandle = sb.GVSta.LocateByValue(0, sb.colRMS_SIFRA, sifra)
            Dim unesi = Function(sifra As String, serijski As String, kolicina As Decimal) As Integer
                            linija(sifra)
                            sb.ceSerBrKol.EditValue = kolicina
                            Return ZatvoriPoruke(Sub()
                                                     JobsPOSTests.Unesi(sb.txtSerBrSerijski, serijski)
                                                     Klik(sb.btnSerBrPrenesi)
                                                 End Sub)
                        End Function
            Assert.Equal(1, unesi("A2", "X-9", 2D))
            Assert.Equal("", Brojevi(sb.gvSerBr2))
            Assert.Equal(0, unesi("A1", "S-1", 1D))
            Assert.Equal({"S-1|1", ""}, {Brojevi(sb.gvSerBr2), Brojevi(sb.gvSerBr1)})
            JobsLicencaTests.SaLicencom("CipeleSlobodno",
                Sub()
                    Assert.Equal(0, unesi("A2", "X-9", 2D))
                    Assert.Equal(0, ZatvoriPoruke(Sub() Klik(sb.btnSnimi)))
                End Sub)
            Assert.True(sb.IsDisposed)
            sb = evidencija()
            For Each par In {({"A2", "X-9|2", "S-2|2"}), ({"A1", "S-1|1", ""})}
                linija(par(0))
                Assert.Equal({par(1), par(2)}, {Brojevi(sb.gvSerBr2), Brojevi(sb.gvSerBr1)})
            Next
            sb.Close()
            Sacekaj(5)
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' CyteRen: MP Fakture, an invoice of K1 on the store (A1 2 and A2 3 at the store's prices 2.00 and 1.00: 7.00), saved first
    ' without its buyer (refused); its storno (cm_KreirajStornoDok) pays -7.00 on its first payment row, under CyteRen 0.
    <Fact>
    Public Sub RetailStornoPaysNothingUnderCyteRen()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = JobsKnjizenjeTests.Fakture(f, f.rpMP, f.btnMPFakture)
            Klik(fak.btnNovoZaglavlje)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
            JobsKnjizenjeTests.Odgovori(Sub()
                                            JobsKnjizenjeTests.Unesi(fak.txtKupac, "K1")
                                            JobsKnjizenjeTests.Unesi(fak.txtKontoPar, "2110")
                                            JobsKnjizenjeTests.Unesi(fak.txtObrJed, "1")
                                            Klik(fak.btnSnimiZag)
                                        End Sub)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Klik(fak.btnNovaStavka)
            For Each s In {({"A1", 2D}), ({"A2", 3D})}
                JobsKnjizenjeTests.Odgovori(Sub()
                                                JobsKnjizenjeTests.Unesi(fak.txtSifra, CStr(s(0)))
                                                Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                                                fak.ceKolicina.EditValue = s(1)
                                                JobsKnjizenjeTests.Unesi(fak.ceKolicina, CStr(s(1)))
                                                Klik(fak.btnSnimiSta)
                                            End Sub)
            Next
            Assert.True(SacekajStavke(fak.GVSta) AndAlso fak.GVSta.RowCount = 2)
            Klik(fak.btnOtkaziSta)
            Dim storno = Function() As Decimal
                             fak.GVZag.FocusedRowHandle = fak.GVZag.LocateByValue(0, fak.colRMZ_DOK, "000001")
                             Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
                             Assert.Equal(0, ZatvoriPoruke(Sub() fak.cm_KreirajStornoDok.PerformClick()))
                             Return CDec(classRMZag.Faktura_NP_Direkt(CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))).Rows(0)("RMZ_UPLATA"))
                         End Function
            Assert.Equal(-7D, storno())
            JobsLicencaTests.SaLicencom("CyteRen", Sub() Assert.Equal(0D, storno()))
            Sacekaj(5)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ' A transfer of A1 1 and A2 2 (as above), its serial numbers: S-1 on A1's line, then S-2 twice by 1 on A2's line. The second
    ' S-2 adds to A2's own row (S-2 2), and A1's S-1 keeps its 1.
    <Fact>
    Public Sub TransfersSerialAddedTwiceGoesToItsOwnLine()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvori(Of PrijenosniceForm)(f, f.rpVP, f.btnVPPrijenosnice)
            h = p.Handle
            JobsPOSTests.Ucitana(p)
            Assert.True(SacekajDok(Function() p.GCZag.DataSource IsNot Nothing))
            Klik(p.btnNovoZaglavlje)
            p.txtBroj.Text = "1"
            p.deDatum.EditValue = Today
            p.cboKonto2.EditValue = 4S
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso CInt(p.GVZag.GetFocusedRowCellValue(p.colRMZ_OTAC_ID)) > 0))
            ZatvoriPoruke(Sub() Klik(p.btnNovaStavka))
            For Each s In {({"A1", 1D}), ({"A2", 2D})}
                JobsPOSTests.Unesi(p.txtSifra, CStr(s(0)))
                p.ceKolicina.EditValue = s(1)
                JobsPOSTests.Unesi(p.ceKolicina, CStr(s(1)))
                JobsKnjizenjeTests.Odgovori(Sub() Klik(p.btnSnimiSta))
            Next
            Assert.True(SacekajDok(Function() p.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(p.GVSta.GetRowCellValue(i, p.colRMS_OTACID)) > 0)))
            p.cm_SerBrStavke.PerformClick()
            Dim sb = f.MdiChildren.OfType(Of EvidencijaSerBrPrenosnice)().Single()
            Dim he = sb.Handle
            JobsPOSTests.Ucitana(sb)
            Assert.True(SacekajDok(Function() sb.GVSta.RowCount = 2 AndAlso JobsPOSTests.Polje(Of DataTable)(sb, "dtSerBr2") IsNot Nothing))
            Dim linija = Sub(sifra As String) sb.GVSta.FocusedRowHandle = sb.GVSta.LocateByValue(0, sb.colRMS_SIFRA, sifra)
            For Each s In {({"A1", "S-1"}), ({"A2", "S-2"}), ({"A2", "S-2"})}
                linija(CStr(s(0)))
                sb.ceSerBrKol.EditValue = 1D
                Assert.Equal(0, ZatvoriPoruke(Sub()
                                                  JobsPOSTests.Unesi(sb.txtSerBrSerijski, CStr(s(1)))
                                                  Klik(sb.btnSerBrPrenesi)
                                              End Sub))
            Next
            Assert.Equal({"S-2|2", ""}, {Brojevi(sb.gvSerBr2), Brojevi(sb.gvSerBr1)})
            linija("A1")
            Assert.Equal({"S-1|1", ""}, {Brojevi(sb.gvSerBr2), Brojevi(sb.gvSerBr1)})
            sb.Close()
            Sacekaj(5)
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

End Class
