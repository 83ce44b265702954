Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The help group of the AL page (rpgPOMOC) not run before: the ribbon click of MainForm runs the command against the
' stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) started with no seed.
Public Class JobsPomocTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        ' The code lists' local copies in a folder of these tests' own.
        gMyDocFolder = Path.Combine(Path.GetTempPath(), "JobsPomocDocs_" & Guid.NewGuid().ToString("N")) & "\"
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' The reset of the windows (btnPOMResetProzora), answered Yes: the payment methods' screen (SIFNaciniPlacanja) keeps
    ' its grid's layout with a column hidden (its option "save settings") as Line_NaciniPlacanjaForm_GV.xml in My
    ' Documents, where the screens keep their layouts, and opens with it; after the reset that file is gone, a file of
    ' another name there and a Line_*.xml in a folder under it stay, and the screen opens with its designer's columns.
    <Fact>
    Public Sub ResetOfTheWindowsDeletesTheKeptLayoutsOnly()
        Dim docs = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Dim layout = Path.Combine(docs, "Line_NaciniPlacanjaForm_GV.xml")
        Dim ime = "JobsPomoc_" & Guid.NewGuid().ToString("N")
        Dim ostali = {Path.Combine(docs, ime & ".xml"), Path.Combine(docs, ime, "Line_Ostaje.xml")}
        Directory.CreateDirectory(Path.Combine(docs, ime))
        Try
            For Each o In ostali
                File.WriteAllText(o, "<x/>")
            Next
            Using f As New MainForm
                Dim n = JobsAlatiTests.Pokreni(Of NaciniPlacanjaForm)(f, f.rpSIF, f.SIFNaciniPlacanja)
                n.colNP_KONTO.Visible = False
                n.cboOpcije.EditValue = 0
                n.Close()
                n = JobsAlatiTests.Pokreni(Of NaciniPlacanjaForm)(f, f.rpSIF, f.SIFNaciniPlacanja)
                Assert.False(n.colNP_KONTO.Visible)
                n.Close()
                Assert.Single(JobsAlatiTests.Odgovori(Sub() KlikniMeni(f, f.rpALATI, f.btnPOMResetProzora)))
                Assert.False(File.Exists(layout))
                Assert.All(ostali, Sub(o) Assert.True(File.Exists(o)))
                n = JobsAlatiTests.Pokreni(Of NaciniPlacanjaForm)(f, f.rpSIF, f.SIFNaciniPlacanja)
                Assert.True(n.colNP_KONTO.Visible)
                n.Close()
            End Using
        Finally
            File.Delete(layout)
            File.Delete(ostali(0))
            Directory.Delete(Path.Combine(docs, ime), True)
        End Try
    End Sub

End Class
