Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The general ledger's import of e-SLOG invoices and its posting schemes as the program runs them: the entry screen's
' Servisi menu opens the import, the folder is picked in its dialog, and a vendor's new scheme is saved through the
' scheme screen into the stand-in cloud server (family Sheme, read back by Refresh_Sheme).
Public Class JobsGKExportTests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Runs the call; the folder dialog it opens gets the folder and its OK button as a person picks it; gives the texts of the message boxes it closed.</summary>
    Private Shared Function IzaberiFolder(ByVal fbd As FolderBrowserDialog, ByVal folder As String, ByVal poziv As Action) As List(Of String)
        Dim polje = Function(ime As String) GetType(FolderBrowserDialog).GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim poruke As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   Dim ok = CType(polje("okButton").GetValue(fbd), Button)
                                   If ok.FindForm() Is m Then
                                       polje("selectedPath").SetValue(fbd, folder)
                                       ok.PerformClick()
                                   Else
                                       poruke.Add(m.Text)
                                       m.Close()
                                   End If
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return poruke
    End Function

    Friend Shared Sub Potvrdi(ByVal c As Control)
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New System.ComponentModel.CancelEventArgs})
    End Sub

    ' A supplier's e-SLOG invoice in the picked folder is listed with its vendor and no scheme; the grid's "new scheme"
    ' opens the scheme screen with the vendor's name cut to the template's 20 characters; a save without the accounts is
    ' warned of; with the supplier and VAT accounts it is kept on the server and the import's folder is read again.
    <Fact>
    Public Sub ImportSyvozaMakesAVendorsPostingSchemeThatTheServerKeeps()
        JobsGKUpitTests.Konta({"4320", "Dobavljaci u zemlji", "153"}, {"2700", "Ulazni PDV", ""})
        classGKDnevni.QueueSchema(1)
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsGKExport_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            File.WriteAllText(Path.Combine(folder, "racun1.xml"), "<IzdaniRacunEnostavni><Racun><GlavaRacuna><StevilkaRacuna>R-77</StevilkaRacuna></GlavaRacuna>" &
                              "<DatumiRacuna><VrstaDatuma>137</VrstaDatuma><DatumRacuna>" & Now.Year & "-03-05</DatumRacuna></DatumiRacuna>" &
                              "<PodatkiPodjetja><NazivPartnerja><NazivPartnerja1>Dobavljac Jedan d.o.o.</NazivPartnerja1></NazivPartnerja></PodatkiPodjetja>" &
                              "<ZneskiRacuna><VrstaZneska>86</VrstaZneska><ZnesekRacuna>117</ZnesekRacuna></ZneskiRacuna></Racun></IzdaniRacunEnostavni>")
            Using f As New MainForm
                Dim d = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
                JobsStalnaTests.KlikStavke(d.btnImportSyvozaKUF)
                Dim i = Application.OpenForms.OfType(Of GKImportSyvoza)().Single()
                Try
                    Assert.Empty(IzaberiFolder(i.FBD, folder, Sub() Klik(i.btnBrowse)))
                    Assert.Equal(1, i.GView.RowCount)
                    Assert.Equal("DOBAVLJAC JEDAN D.O.O.", i.GView.GetRowCellValue(0, "VENDOR"))
                    Assert.Equal("R-77", i.GView.GetRowCellValue(0, "RACUN"))
                    Assert.Equal("", i.GView.GetRowCellValue(0, "PRAVILO"))
                    i.GView.FocusedRowHandle = 0
                    i.cm_newShema.PerformClick()
                    Dim s = Application.OpenForms.OfType(Of GKSchemeKnjizenjaForm)().Single()
                    Assert.Equal("DOBAVLJAC JEDAN D.O.", s.txtTemplate.Text)
                    s.txtOpisKnjizenja.Text = "Nabavka materijala"
                    Dim poruke = JobsGKUpitTests.PorukeOd(Sub() Klik(s.btnPrintaj))
                    Assert.Equal(1, poruke.Count)
                    Assert.Contains(s.lblKontoPDV.Text, poruke(0))
                    s.txtKonto.Text = "4320"
                    Potvrdi(s.txtKonto)
                    s.txtKontoPDV.Text = "2700"
                    Potvrdi(s.txtKontoPDV)
                    Assert.Equal("Dobavljaci u zemlji", s.lbnKonto.Text)
                    poruke = JobsGKUpitTests.PorukeOd(Sub() Klik(s.btnPrintaj))
                    Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                    Assert.True(s.IsDisposed)
                    Assert.Equal(1, i.GView.RowCount)
                    ' Opened again, the import offers the supplier (KUF) scheme in its list of schemes.
                    i.Close()
                    JobsStalnaTests.KlikStavke(d.btnImportSyvozaKUF)
                    i = Application.OpenForms.OfType(Of GKImportSyvoza)().Single()
                    Assert.Equal({"DOBAVLJAC JEDAN D.O."}, CType(i.cboPravilo.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("DM"))).ToArray())
                Finally
                    i.Close()
                    d.Close()
                End Try
            End Using
            ' The scheme comes back from the server's list of schemes.
            classGKDnevni.QueueSchema(1)
            Dim r = classGKDnevni.cacheSchema.Select("SH_TEMPLATE = 'DOBAVLJAC JEDAN D.O.'").Single()
            Assert.Equal({"Nabavka materijala", "4320", "", "2700", "1"}, {r("SH_SHEMA"), r("SH_KONTO1"), r("SH_KONTO2"), r("SH_KONTO3"), r("SH_AKTIVNO")}.Select(Function(x) Convert.ToString(x)).ToArray())
            Assert.True(CInt(r("SH_ID")) > 0)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
