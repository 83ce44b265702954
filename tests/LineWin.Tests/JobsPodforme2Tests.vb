' Writes account and cost-kind XML files into a data folder, serves that folder with a
' CloudServer.Server, and checks a goods receipt's dependent cost end to end. The cost is saved
' through the cost dialog, the test waits until the saved header shows it, and then reads one
' line's share in the per-line dialog. The constructor's order matters: the files are written
' before the server starts, and the "Ucitaj" call and the cost-kind queue come after it. Dispose
' stops the server that the constructor started.
Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' More sub-dialogs of the documents' screens, each run from its host screen opened from its ribbon item; the
' goods documents' seed of JobsRMTests with a goods account and one cost kind (transport) added.
Public Class JobsPodforme2Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own server, started in the
    ''' constructor and stopped in Dispose.
    ''' </summary>
    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        ' The server is given this same folder, so the files written below land where it reads
        ' them.
        Dim folder = CStr(JobsPodformeTests.RM("Podaci"))
        ' Builds a one-table DataSet named after the family and writes it as <family>.xml; columns
        ' added by name alone are String columns, so numbers such as 1 are stored as text.
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(porodica)
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ' IgnoreSchema keeps only the rows in the file, with no column types.
                       ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        ' These are the three accounts the cost dialog is given below: 4320 as partner account,
        ' 2700 as VAT account and 1310 as base account.
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", "0", 1}, New Object() {"1310", "Roba u skladistu", "0", 1}})
        ' This is the only cost kind, id 1, so the dialog's lookup has one row and the test picks
        ' row 0. Its goods account 1310 is one of the accounts seeded above.
        pisi("Troskovi", "tblTroskovi", {"TRO_ID", "TRO_NAZIV", "TRO_AKTIVNO", "TRO_CARINA", "TRO_KONTOROBA", "TRO_OSNOVICA"}, {New Object() {1, "Prevoz", 1, 0, "1310", ""}})
        ' Takes the port from CloudBaseAddress, so the server listens where the program's calls
        ' are addressed.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()

        JobsPodformeTests.RM("Ucitaj")
        classTroskovi.QueueTroskovi(1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' A receipt with dependent costs (its entry kind "with dependent costs", net invoice value 100): the new cost's dialog
    ' (the header's button) refuses a save with no cost kind, then takes transport 11.70 (VAT 1.70) from D1 into the
    ' header's costs; the header's save keeps it. A line of A1 (10 at 5) opens its share (the line's dependent-costs
    ' label): 10 % (the cost's 10 net over the net invoice value 100) of the unit's net 5, that is 0.50 a unit.
    <Fact>
    Public Sub ReceiptsDependentCostIsKeptAndItsLineShowsItsShare()
        ' Saves both globals so the Finally can put them back even when an assertion fails.
        Dim staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            Using f As New MainForm
                ' Reading Handle creates the main window's handle without showing the form.
                Dim h = f.Handle
                ' Starts at -1 so that the check after the dialog fails if the dialog's work never
                ' ran.
                Dim prazno = -1
                ' An exception inside the dialog is kept here and thrown again once UDijalogu
                ' returns; the Finally closes the dialog first, so the call that opened it can
                ' return.
                Dim greska As Exception = Nothing
                Dim k = JobsPodformeTests.NovaKalkulacija(f, Sub(kal)
                                                                  kal.ceNetoFaktVrijednostEUR.EditValue = 100D
                                                                  kal.rgVrstaUnosa.SelectedIndex = 1
                                                                  JobsPodformeTests.UDijalogu(Of ZavisniTroskoviForm)(Sub() Klik(kal.btnNoviZavisni),
                                                                      Sub(d)
                                                                          Try
                                                                              ' The first save has no cost kind chosen; the number
                                                                              ' of messages it raises is kept and must be 1.
                                                                              prazno = ZatvoriPoruke(Sub() Klik(d.btnSnimi))
                                                                              ' Takes the VM value of the lookup's first and only
                                                                              ' row, the "Prevoz" cost kind.
                                                                              d.LookUpZavisniTrosak.EditValue = CType(d.LookUpZavisniTrosak.Properties.DataSource, DataTable).Rows(0)("VM")
                                                                              JobsPodformeTests.RM("Unesi", d.txtKontoOsnovica, "1310")
                                                                              JobsPodformeTests.RM("Unesi", d.txtDobavljac, "D1")
                                                                              JobsPodformeTests.RM("Unesi", d.txtKontoPar, "4320")
                                                                              JobsPodformeTests.RM("Unesi", d.txtKontoPDV, "2700")
                                                                              d.txtFaktura.Text = "T-5"
                                                                              d.deDatumFakture.EditValue = Today
                                                                              ' The base and VAT add up to the amount: 10 + 1.70 =
                                                                              ' 11.70.
                                                                              d.ceOsnovica.EditValue = 10D : d.cePDV.EditValue = 1.7D : d.ceIznos.EditValue = 11.7D
                                                                              ZatvoriPoruke(Sub() Klik(d.btnSnimi))
                                                                          Catch ex As Exception
                                                                              greska = ex
                                                                          Finally
                                                                              If Not d.IsDisposed AndAlso d.Visible Then d.Close()
                                                                          End Try
                                                                      End Sub)
                                                                  If greska IsNot Nothing Then Throw greska
                                                                  ' Checked inside the setup, so the grid holds the
                                                                  ' cost before the header's save returns.
                                                                  Assert.Equal(1, kal.GVZavTroskovi.RowCount)
                                                              End Sub)
                Assert.Equal(1, prazno)
                Assert.Equal(1, k.GVZavTroskovi.RowCount)
                Assert.Equal(11.7D, CDec(k.GVZavTroskovi.GetRowCellValue(0, "KZ_IZNOS")))
                ' The header's save loads its costs twice in the background (zavTrDT: the grid's focus change under the pre-save id -1,
                ' the save's answer under the new id) and the answer that comes last stays: the saved header gets the focus again until its cost is there.
                Dim zav = GetType(KalkulacijeForm).GetField("zavTrDT", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Dim fokus = GetType(KalkulacijeForm).GetMethod("GVZag_FocusedRowChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                ' Polls zavTrDT until it has exactly one row. When it is loaded but empty, the
                ' focus handler is called again with InvalidRowHandle as the previous row, which
                ' starts another load.
                Assert.True(SacekajDok(Function()
                                           Dim t = CType(zav.GetValue(k), DataTable)
                                           If t IsNot Nothing AndAlso t.Rows.Count = 0 Then fokus.Invoke(k, New Object() {k.GVZag, New DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs(DevExpress.XtraGrid.GridControl.InvalidRowHandle, 0)})
                                           Return t IsNot Nothing AndAlso t.Rows.Count = 1
                                       End Function))
                ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
                JobsPodformeTests.RM("Unesi", k.txtSifraA, "A1")
                ' Quantity 10 and unit price 5 are each set as EditValue and also passed to
                ' "Unesi" as text; polje is typed Object, so EditValue is set late-bound.
                For Each p In {Tuple.Create(CObj(k.ceKolicinaA), 10D), Tuple.Create(CObj(k.ceFCA), 5D)}
                    Dim polje As Object = p.Item1
                    polje.EditValue = p.Item2
                    JobsPodformeTests.RM("Unesi", polje, CStr(p.Item2))
                Next
                Dim udio As DataRow() = Nothing
                ' The label's click handler is not public, so it is invoked by reflection with
                ' layZavisniPos as the sender.
                JobsPodformeTests.UDijalogu(Of ZavTrosakJedanForm)(Sub() GetType(KalkulacijeForm).GetMethod("lblZavisni_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(k, New Object() {k.layZavisniPos, EventArgs.Empty}),
                                                                     Sub(d)
                                                                         Try
                                                                             ' The rows are taken into an array before the dialog
                                                                             ' closes, so they can still be read afterwards.
                                                                             udio = d.xDT.Select()
                                                                         Finally
                                                                             d.Close()
                                                                         End Try
                                                                     End Sub)
                Assert.Single(udio)
                Assert.Equal("Prevoz", udio(0)("TRO_NAZIV"))
                ' KZ_PDV holds the percentage here: 10 / 100 = 0.10, shown as 10. KZ_IZNOS is 0.10
                ' × 5 = 0.50.
                Assert.Equal(10D, CDec(udio(0)("KZ_PDV")))
                Assert.Equal(0.5D, CDec(udio(0)("KZ_IZNOS")))
                ' Cancels the unsaved line and waits before the screen is closed with its messages
                ' dismissed.
                ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
                Sacekaj(10)
                ZatvoriPoruke(Sub() k.Close())
            End Using
        Finally
            GL_ROBNO = staro(0) : GL_PRO = staro(1)
        End Try
    End Sub

End Class
