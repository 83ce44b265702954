Imports System.Windows.Forms
Imports LineWin

' The ledger's entry by a posting scheme as the program runs it: a purchase scheme saved through the scheme screen
' (the entry screen's "new scheme" item), then an entry made from it through GKDnevniForm's "new entry by scheme".
Public Class JobsGKShemaTests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    ' The scheme gives the entry its partner and description; a save without the document is warned of and posts
    ' nothing; 117 with 17 VAT posts the supplier, cost and VAT lines, and the journal read again shows all three.
    <Fact>
    Public Sub NoviUnosPoShemiPostsEveryLineOfTheSchemesEntry()
        JobsGKTests.SifreZaNalog()
        JobsGKUpitTests.Konta({"5010", "Troskovi materijala", ""}, {"2700", "Ulazni PDV", ""})
        JobsFUPlaTests.NapraviPartnera("P1", "Dobavljac Jedan", 254)
        ' The journal's columns, as the program's exchange (MainForm) builds them; an empty journal's grid is their clone.
        classGKDnevni.cachoGKMaster_CreateStructure()
        classGKDnevni.QueueSchema(1)
        Using f As New MainForm
            ' The entry's cost centre left empty is the program's "0000".
            JobsFUPlaTests.NapraviRadnikaIObrJed(f, "R1", "Radnik Jedan", "0000", "Uprava")
            Dim d = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
            JobsStalnaTests.KlikStavke(d.btnKreiranjeShemeKnjizenja)
            Dim k = Ucitaj(f.MdiChildren.OfType(Of GKSchemeKnjizenjaForm)().Single())
            Klik(k.btnNovi)
            k.txtTemplate.Text = "NABAVKA P1"
            k.txtOpisKnjizenja.Text = "Nabavka materijala"
            For Each p In {({k.txtPartner, "P1"}), ({k.txtKonto, "4320"}), ({k.txtKontoTroska, "5010"}), ({k.txtKontoPDV, "2700"})}
                CType(p(0), Control).Text = CStr(p(1))
                JobsGKExportTests.Potvrdi(CType(p(0), Control))
            Next
            Dim poruke = JobsGKUpitTests.PorukeOd(Sub() Klik(k.btnPrintaj))
            Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            k.Close()
            classGKDnevni.QueueSchema(1)
            Dim shema = classGKDnevni.cacheSchema.Select("SH_TEMPLATE = 'NABAVKA P1'").Single()("SH_ID")

            JobsStalnaTests.KlikStavke(d.btnNoviUnosPoShemi)
            Dim s = Ucitaj(f.MdiChildren.OfType(Of GKSingleShemaForm)().Single())
            s.LookUpVN.EditValue = "10"
            s.txtBrojNaloga.Text = "7"
            s.deDatumNaloga.EditValue = New Date(Now.Year, 3, 15)
            s.LookUpEditShema.EditValue = shema
            Assert.Equal("P1", s.txtPartner.Text)
            Assert.Equal("Nabavka materijala", s.txtOpisKnjizenja.Text)
            s.deDatumDok.EditValue = New Date(Now.Year, 3, 15)
            s.ceIznosSaPDV.EditValue = 117D : s.cePDVIznos.EditValue = 17D : s.ceOsnovicaUlaz.EditValue = 100D
            Dim prije = d.GView.RowCount
            poruke = JobsGKUpitTests.PorukeOd(Sub() Klik(s.btnSnimi))
            Assert.Equal(1, poruke.Count)
            Assert.Contains(s.lblDok.Text, poruke(0))
            Assert.Equal(prije, d.GView.RowCount)
            s.txtDokument.Text = "R-77"
            poruke = JobsGKUpitTests.PorukeOd(Sub() Klik(s.btnSnimi))
            Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            ' The lines are saved one by one in the background; the journal read again holds all three.
            Assert.True(SacekajDok(Function() classGKDnevni.PopulateGrid("10", "7", CShort(Now.Year), 0).Rows.Count = 3))
            Sacekaj(10)
            s.Close()
            d.Close()
        End Using
        Dim linije = classGKDnevni.PopulateGrid("10", "7", CShort(Now.Year), 0).Rows.Cast(Of DataRow)().Select(Function(r) r("GKM_KONTO") & ":" & CDec(r("GKM_DUGUJE")).ToString("0") & "/" & CDec(r("GKM_POTRAZUJE")).ToString("0")).OrderBy(Function(x) x).ToArray()
        Assert.Equal({"2700:17/0", "4320:0/117", "5010:100/0"}, linije)
    End Sub

End Class
