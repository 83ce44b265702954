Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The reports that no menu names (jobs.md section 2, reports): each printed from its host screen as a person prints it,
' the screen opened from its ribbon item and its data made through the program; the preview's text (its PDF) shows
' that data.
Public Class JobsBezMenija2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    ' The company's record, which the program has no save of (as JobsAlatiTests): JS-3320 prints its JIB a digit to a box.
    Public Sub New()
        Prijavi()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "BezMenija2_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim ds As New DataSet("MojaFirma")
        Dim t = ds.Tables.Add("tblMojaFirma")
        t.Columns.Add("JIB")
        t.Rows.Add("4200000000001")
        ds.WriteXml(IO.Path.Combine(folder, "MojaFirma.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        ' The states, cantons and cities (the firm's country and municipality code the reports print) and the firm's record,
        ' as the program's start loads them.
        classDrzaveKantoniOpcine.QueueDrzave(1) : classDrzaveKantoniOpcine.QueueKantoni(1) : classDrzaveKantoniOpcine.QueueGradovi(1)
        OsvjeziMojaFirma(gFirmaGUID)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Runs the print call; gives the text of the one preview it opened (its document as PDF) and closes it.</summary>
    Friend Shared Function TekstPregleda(ByVal poziv As Action) As String
        Dim prije = Application.OpenForms.Cast(Of Form)().ToList()
        poziv()
        Dim pregled = Application.OpenForms.Cast(Of Form)().Except(prije).Single()
        Dim strane = pregled.Controls.Cast(Of Control)().Single(Function(c) c.GetType().Name = "PagesView")
        Dim ps = CType(strane.GetType().GetField("_ps", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(strane), DevExpress.XtraPrinting.PrintingSystem)
        pregled.Close()
        Dim fajl = IO.Path.Combine(IO.Path.GetTempPath(), "pregled" & Guid.NewGuid().ToString("N"))
        ps.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        ps.ExportOptions.PrintPreview.DefaultFileName = fajl
        ps.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf)
        Using pdf = UglyToad.PdfPig.PdfDocument.Open(fajl & ".pdf")
            TekstPregleda = String.Join(" ", pdf.GetPages().Select(Function(s) s.Text))
        End Using
        IO.File.Delete(fajl & ".pdf")
    End Function

    Friend Shared Sub NapustiPolje(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' The contracts for work's print menu (UgovoriODForm btnPrintaj): PDN, APR-1036 (the PDN report as a resident's)
    ' and JS-3320 of the two contracts saved through the screen list both contractors; with none selected a warning.
    <Fact>
    Public Sub ServiceContractFormsPrintTheSelectedContractsContractors()
        Using f As New MainForm
            JobsFUPlaTests.NapraviRadnikaIObrJed(f, "R1", "Markovic", "1", "Uprava")
            JobsFUPlaTests.NapraviPartnera("R2", "Anic", 256)
            Dim u = JobsFUPlaTests.Pokreni(Of UgovoriODForm)(f, f.rpPLACE, f.btnPLAUgovori)
            For Each par In {({"U-1", "R1", "1000"}), ({"U-2", "R2", "500"})}
                Klik(u.btnNovi)
                u.txtBroj.Text = par(0)
                u.rgVrsta.SelectedIndex = 0
                u.cboVrstaPosla.EditValue = 1S
                u.txtPartner.Text = par(1)
                NapustiPolje(u.txtPartner)
                u.txtObrJed.Text = "1"
                NapustiPolje(u.txtObrJed)
                u.ceBruto.EditValue = CDec(par(2))
                NapustiPolje(u.ceBruto)
                Klik(u.btnSnimi)
            Next
            Assert.Equal(2, u.GView.RowCount)
            u.GView.ClearSelection()
            Assert.Equal(1, ZatvoriPoruke(Sub() JobsStalnaTests.KlikStavke(u.btnPrintPDN)))
            u.GView.SelectAll()
            For Each stavka In {u.btnPrintPDN, u.btnPrintAPR1036, u.btnPrintJS3320}
                Dim tekst = TekstPregleda(Sub() JobsStalnaTests.KlikStavke(stavka))
                Assert.Contains("Markovic", tekst)
                Assert.Contains("Anic", tekst)
                Assert.Equal(stavka Is u.btnPrintAPR1036, tekst.Contains("APR - 1036"))
            Next
            u.Close()
        End Using
    End Sub

    ' The 1450 form (Obrazac1450Form from the AL page): two forms saved, the focused one printed (AL1450Report) shows
    ' its own fields, not the other's.
    <Fact>
    Public Sub Obrazac1450PrintsTheFocusedFormsFields()
        Using f As New MainForm
            Dim o = JobsFUPlaTests.Pokreni(Of Obrazac1450Form)(f, f.rpALATI, f.ALObrazac1450)
            For Each par In {({"101", "Alfa"}), ({"102", "Beta"})}
                Klik(o.btnNovi)
                o.t04BR.Text = par(0)
                o.t01A.Text = par(1)
                Klik(o.btnPrintaj)
            Next
            o.GView.FocusedRowHandle = o.GView.LocateByValue(0, o.col04BR, "102")
            Dim tekst = TekstPregleda(Sub() Klik(o.btnPrintaj))
            Assert.Contains("Beta", tekst)
            Assert.DoesNotContain("Alfa", tekst)
            o.Close()
        End Using
    End Sub

    ' The travel orders and the vehicle orders (AL page): two saved, each with the number the screen offers (the second
    ' one after the first, "0001/" and "0002/" with the year), the list's print of the focused one (ALPutniNaloziReport,
    ' ALPutniVozilaReport) shows its own driver and place, not the other's.
    <Fact>
    Public Sub TravelAndVehicleOrdersPrintTheFocusedOrder()
        Using f As New MainForm
            Dim brojevi As New List(Of String)
            Dim n = JobsFUPlaTests.Pokreni(Of PutniNaloziForm)(f, f.rpALATI, f.ALPutniNalozi)
            For Each par In {({"Markovic", "Sarajevo"}), ({"Anic", "Mostar"})}
                Klik(n.btnNovi)
                brojevi.Add(n.txtPN_BROJ.Text)
                n.txtPN_VOZAC.Text = par(0) : n.txtPN_UMJESTO.Text = par(1)
                Assert.True(n.Snimi())
            Next
            n.Close()
            n = JobsFUPlaTests.Pokreni(Of PutniNaloziForm)(f, f.rpALATI, f.ALPutniNalozi)
            n.GView.FocusedRowHandle = n.GView.LocateByValue(0, n.colPN_BROJ, brojevi(1))
            Dim tekst = TekstPregleda(Sub() Klik(n.btnPrintaj))
            Assert.Contains("Anic", tekst) : Assert.Contains("Mostar", tekst) : Assert.DoesNotContain("Markovic", tekst)
            n.Close()
            Dim v = JobsFUPlaTests.Pokreni(Of PutniVozilaForm)(f, f.rpALATI, f.ALPutniVozila)
            For Each par In {({"Markovic", "Zenica"}), ({"Anic", "Split"})}
                Klik(v.btnNovi)
                brojevi.Add(v.txtPV_BROJ.Text)
                v.txtPV_VOZAC.Text = par(0) : v.txtPV_RELACIJA.Text = par(1)
                Assert.True(v.Snimi())
            Next
            Assert.Equal({"0001/", "0002/", "0001/", "0002/"}.Select(Function(b) b & Year(Now)), brojevi)
            v.Close()
            v = JobsFUPlaTests.Pokreni(Of PutniVozilaForm)(f, f.rpALATI, f.ALPutniVozila)
            v.GView.FocusedRowHandle = v.GView.LocateByValue(0, v.colPV_BROJ, brojevi(2))
            tekst = TekstPregleda(Sub() Klik(v.btnPrintaj))
            Assert.Contains("Markovic", tekst) : Assert.Contains("Zenica", tekst) : Assert.DoesNotContain("Anic", tekst)
            v.Close()
        End Using
    End Sub

    ' The circular letters (AL page): two saved, the list's print of the focused one (ALCirPismaReport) shows its subject
    ' and text, not the other's.
    <Fact>
    Public Sub CircularLetterPrintsTheFocusedLetter()
        Using f As New MainForm
            Dim c = JobsFUPlaTests.Pokreni(Of CirkularnaPismaForm)(f, f.rpALATI, f.ALCirkularnaPisma)
            Dim idovi As New List(Of Integer)
            For Each par In {({"1/2026", "Cijene", "Nove cijene vrijede."}), ({"2/2026", "Praznici", "Ne radimo."})}
                Klik(c.btnNovi)
                c.txtBROJ.Text = par(0) : c.txtPREDMET.Text = par(1) : c.meTEKST.Text = par(2)
                idovi.Add(c.Snimi())
            Next
            c.Close()
            c = JobsFUPlaTests.Pokreni(Of CirkularnaPismaForm)(f, f.rpALATI, f.ALCirkularnaPisma)
            c.GView.FocusedRowHandle = c.GView.LocateByValue(0, c.colID, idovi(1))
            Dim tekst = TekstPregleda(Sub() Klik(c.btnPrintaj))
            Assert.Contains("Praznici", tekst) : Assert.Contains("Ne radimo.", tekst) : Assert.DoesNotContain("Cijene", tekst)
            c.Close()
        End Using
    End Sub

End Class
