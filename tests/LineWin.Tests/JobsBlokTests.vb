Imports System.Windows.Forms
Imports LineWin

' Jobs earlier sessions left blocked, re-checked: the service reports (SER_Periodicni, its sender for UpitnaDatumiForm)
' and the fixed assets' lists of the scrapped and by the asset's text (SSUpitnaPopisiForm options 3 and 6), through
' the program's ribbon, screens and reports against the stand-in cloud server; set-up reused from JobsServisTests and
' JobsStalnaTests.
Public Class JobsBlokTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
        GL_ROBNO = 0 : GL_PRO = 0 : GL_REAL = 0 : GL_BUILD = 0 : GL_SERVISI = 0
    End Sub

    <Fact>
    Public Sub ServiceReportsOpenWithTheirFourReportsAndTheTusPeriod()
        Using f = JobsServisTests.Glavna()
            Dim u = JobsServisTests.Pokreni(Of UpitnaDatumiForm)(f, f.rpSERVISI, f.SER_Periodicni)
            ' The service reports' own choices (periodic, consumers, mileage, TUS); the others removed.
            Assert.Equal(4, u.RadioGroup1.Properties.Items.Count)
            Assert.Contains("Servis Br", u.Text)
            ' TUS runs a year back from the end date.
            u.deDoDatum.EditValue = New Date(Today.Year, 3, 15)
            u.RadioGroup1.EditValue = 3
            Assert.Equal(New Date(Today.Year - 1, 3, 15), CDate(u.deOdDatum.EditValue))
            u.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AssetListsGiveTheScrappedAssetsAndFilterByTheAssetsText()
        Dim naDan = New Date(Today.Year, 12, 31)
        Using f As New MainForm
            Dim d = JobsStalnaTests.Nabavka(f)
            Dim printer = classSSSifrarnik.cacheStalna.Rows.Find("101")
            printer("SS_TEXT") = "Soba 12"
            classSSSifrarnik.Snimi(False, printer)
            ' The printer scrapped in July; the purchase and the scrapping posted.
            Assert.Equal(0, JobsStalnaTests.Servis(f, d, d.btnRashod, {"101"}, Nothing, New Date(Today.Year, 7, 31)))
            For Each vn In {"40", "RASS"}
                JobsStalnaTests.Nalog(d, vn, d.colSSM_DUGUJE)
                Assert.Equal(1, JobsStalnaTests.Odgovori(DialogResult.OK, Sub() Klik(d.btnKnjizi), Sub(k) Klik(k.btnKnjizi)))
            Next
            d.Close()
            Dim u = JobsStalnaTests.Pokreni(Of SSUpitnaPopisiForm)(f, f.rpSiS, f.btnSSPopisi)
            u.deDatum.EditValue = naDan
            u.txtOPIS.Text = "SXba"
            For Each opcija In {3, 6}
                u.RadioGrupa.EditValue = CByte(opcija)
                Dim prije = Application.OpenForms.Count
                Klik(u.btnPrint)
                Assert.Equal(prije + 1, Application.OpenForms.Count)
                Application.OpenForms.Cast(Of Form)().Last().Close()
            Next
            u.Close()
        End Using
        ' The scrapped: only the printer; by the text mask "SXba": only the printer ("Soba 12").
        For Each izbor In {({3, ""}), ({6, "SXba"})}
            Using r As New ListReport5Grupa("StalnaListe", CShort(izbor(0)), naDan, CStr(izbor(1)))
                Assert.Equal({"101"}, CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("F1"))).ToArray())
            End Using
        Next
    End Sub

End Class
