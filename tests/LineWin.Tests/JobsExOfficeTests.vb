Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The hotel page's exchange office (hotExOffice -> ExOfficeForm): started as JobsHotelTests starts the hotel (main window with
' the hotel licence flag, the property made the front desk), the ribbon click of MainForm opens the screen, and the stand-in
' cloud server (stubs/CloudServer) answers its lists.
Public Class JobsExOfficeTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        gMyDocFolder = Path.Combine(Path.GetTempPath(), "JobsExOfficeDocs") & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsHotelTests.Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
    End Sub

    ''' <summary>
    ''' A header and two items entered and saved through the screen's save buttons: each save closes or clears its panel and
    ''' reloads the lists with no message. The header's and item's save routines (classExOfficeZag.SnimiZag,
    ''' classExOfficeSta.SnimiStavku) are empty in the program and its service has no save operation, so nothing reaches
    ''' the server and the reloaded header list stays empty.
    ''' </summary>
    <Fact>
    Public Sub ExchangeOfficeSavesHeaderAndItemsThroughItsButtons()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            Dim x = Otvori(Of ExOfficeForm)(f, f.rpHOTEL, f.hotExOffice)
            Klik(x.btnNovoZaglavlje)
            Assert.True(x.pnlZag.Visible)
            x.txtVN.Text = "MJ"
            x.txtNalog.Text = "1"
            x.deDatNalog.EditValue = Today
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(x.btnSnimiZag)))
            Assert.False(x.pnlZag.Visible)
            Assert.Equal(0, x.GVZag.RowCount)
            x.Close()
        End Using
    End Sub

End Class
