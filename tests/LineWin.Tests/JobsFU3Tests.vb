Imports System.IO
Imports LineWin

' The FU page's code-list items (btnFUTarife, btnFUNapomene, btnFUNaciniPlacanja): from the FU page's
' ribbon they open the SIF page's screens on the kept rows, with the help chapters of the service invoices.
Public Class JobsFU3Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        ' The FU page's seed (its tax rate "E") and a remark and a payment method.
        Dim folder = JobsFUTests.Podaci()
        For Each s In {({"Napomene", "tblNapomene", "NAP_ID,NAP_TEXT,NAP_Aktivno", "1,Placanje u roku 15 dana,1"}), ({"NaciniPlacanja", "tblNaciniPlacanja", "NP_ID,NP_NAZIV,NP_KONTO,NP_TIP,NP_AKTIVNO", "1,Gotovina,2110,0,1"})}
            Dim ds As New DataSet(s(0))
            Dim t = ds.Tables.Add(s(1))
            For Each k In s(2).Split(","c)
                t.Columns.Add(k)
            Next
            t.Rows.Add(s(3).Split(","c))
            ds.WriteXml(Path.Combine(folder, s(0) & ".xml"), XmlWriteMode.IgnoreSchema)
        Next
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' The three items open the tax rates, the remarks and the payment methods as the SIF page's items do, each listing
    ' the kept rows; only their help chapter (F1) is the service invoices' one.
    <Fact>
    Public Sub FUPageCodeListItemsOpenTheSifScreensOnTheKeptRows()
        classTarife.QueueTarife(1) : classNapomene.QueueNapomene(1) : classKonta.QueueKonta(1) : classNaciniPlacanja.QueueNaciniPlacanja(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim t = JobsFUTests.Pokreni(Of TarifeForm)(f, f.rpFU, f.btnFUTarife)
            Assert.Equal("PDV 17%", CStr(t.GVLista.GetRowCellValue(0, "TAR_NAZIV")))
            Assert.Equal(PoglavljeHelpa.FaktureUsluga_Tarife, t.myEnum)
            Dim n = JobsFUTests.Pokreni(Of NapomeneForm)(f, f.rpFU, f.btnFUNapomene)
            Assert.Equal("Placanje u roku 15 dana", CStr(n.GView.GetRowCellValue(0, "NAP_TEXT")))
            Assert.Equal(PoglavljeHelpa.FaktureUsluga_Napomene, n.myEnum)
            Dim p = JobsFUTests.Pokreni(Of NaciniPlacanjaForm)(f, f.rpFU, f.btnFUNaciniPlacanja)
            Assert.Equal("Gotovina", CStr(p.GView.GetRowCellValue(0, "NP_NAZIV")))
            Assert.Equal(PoglavljeHelpa.FaktureUsluga_NaciniPlacanja, p.myEnum)
        End Using
    End Sub

End Class
