' Uploads receipts closed on this till to a cloud exchange service and cancels a pending receipt
' on the configured fiscal printer. RazmjenaProc uses the shared flag bRazmjenaUToku to block
' re-entry and refuses to run offline. It shows a progress form, waits a few seconds, collects
' receipts through classPOSKasa and sends them through a WCF client. It marks them exchanged only
' when the service returns empty text. The progress helpers share fPom2Form and marshal onto the
' UI thread, so showing must come before closing.
Imports LineWin
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ToggleSwitch
Imports DevExpress.Utils
Imports DevExpress.CodeParser
Imports DevExpress.Skins
Imports System.IO
Imports System.IO.File
Imports System.Threading
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports DevExpress.XtraReports.UI
Imports System.ServiceModel
Imports System.Data
Imports System.Drawing.Printing
Imports System.Linq
Imports LineWin.modPrinting
Imports ICSharpCode.SharpZipLib
Imports System.Net
Imports System.Web.Script.Serialization

Partial Public Class TouchPOSForm
    Inherits XtraForm


#Region "Delegati i enumi"

    Private Enum KomeNarudzba
        OPOS
        DOS
        Fiskalni
    End Enum
    Private Enum DelegatPrintaEnum As Short

        Naruzdba
        Racun
    End Enum
    Private Delegate Sub DataDelegat(myDT As DataTable)

    Private Delegate Sub PopulateArtikalaDelegat()
    Public Delegate Sub PrazniUIDelegat()
#End Region

#Region "Propertyji i private varijable"





#End Region


#Region "Razmjena"


    ''' <summary>
    ''' saPorukomZaOffline decides whether the offline warning appears, and
    ''' IstiThreadPaPrikaziProgres decides whether service exceptions are reported to the user.
    ''' </summary>
    Private Sub RazmjenaProc(saPorukomZaOffline As Boolean, IstiThreadPaPrikaziProgres As Boolean)

        ' A call made while an exchange is already running returns at once, and every exit path
        ' below clears the flag again.
        If bRazmjenaUToku = True Then
            Exit Sub
        End If

        bRazmjenaUToku = True

        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            If saPorukomZaOffline = True Then
                OpcijaNijeDostupnaUOffLine()

            End If

            ' This early exit is outside the Try/Finally, so the flag must be cleared here, or
            ' every later exchange would be skipped.
            bRazmjenaUToku = False

            Exit Sub
        End If

        PrikaziProgres2Formu("Slanje računa u toku...molimo pričekajte")

        'malo kasnije dejtulimo jer bi se u protivnom u cloud ubacili jako brzo zatvoreni računi, ne može se podesiti zasebna lista
        'tim željenim kasnjenjem se također želi not prerasporediti brojeve gostiju računu.

        If FiskVrstaG = FiskalniPrinter.NSC OrElse FiskVrstaG = FiskalniPrinter.CONFIG Then
            ' Busy-waits in 1 ms sleeps, 6 seconds for NSC and CONFIG printers and 2 seconds for
            ' the others, blocking the calling thread the whole time.
            Dim DateMinute As Date = DateAdd(DateInterval.Second, 6, Date.Now)
            Do
                Thread.Sleep(1)
            Loop While Date.Now <= DateMinute
        Else

            Dim DateMinute As Date = DateAdd(DateInterval.Second, 2, Date.Now)
            Do
                Thread.Sleep(1)

            Loop While Date.Now <= DateMinute
        End If


        Dim dsRacuni As New DataSet("Racuni")

        Dim clPos As New classPOSKasa

        ' The Finally disposes clPos, closes the progress form and clears the flag even when
        ' PripremiRazmjenu throws.
        Try
        dsRacuni = clPos.PripremiRazmjenu(GetKasa.Skladiste)


        If dsRacuni.Tables.Count > 0 AndAlso dsRacuni.Tables(0).Rows.Count > 0 Then

            Dim sRMZ_ID As String = String.Empty


            ' Joins every row's RMZ_ID into a comma list, so rows 5, 7 and 9 give "5,7,9", which
            ' later marks exactly these receipts.
            For i As Integer = 0 To dsRacuni.Tables(0).Rows.Count - 1 Step 1

                If String.IsNullOrEmpty(sRMZ_ID) Then
                    sRMZ_ID = dsRacuni.Tables(0).Rows(i)("RMZ_ID")
                Else
                    sRMZ_ID = sRMZ_ID & "," & dsRacuni.Tables(0).Rows(i)("RMZ_ID")
                End If

            Next


            Dim sRMPOS As New LineWin.CloudRMPOSRazmjena.CloudRMPOSRazmjenaClient
            Dim sTXT As String = ""
            Dim sVER As Integer = 0

            sRMPOS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            sRMPOS.ClientCredentials.UserName.Password = gAutoLoginPassword
            sRMPOS.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMPOSRazmjena"))


            Try

                ' An empty or whitespace reply means success, and any other text is a message from
                ' the service.
                sTXT = sRMPOS.RazmjenaPOSLokalniSQL(gFirmaGUID, dsRacuni, sVER)
                sRMPOS.Close()

                'odlično, razmjenili smo sve podatke.
                If String.IsNullOrWhiteSpace(sTXT) Then
                    clPos.OznaciUpravoRazmjenjeneRacune(GetKasa.Skladiste, sRMZ_ID)
                Else
                    ' The receipts stay unmarked in this case, so the next exchange sends them
                    ' again.
                    WarningMessage(sTXT)
                End If

            Catch ex As Exception

                ' Abort is used instead of Close because a channel that failed mid-call cannot
                ' close normally. If IstiThreadPaPrikaziProgres is False, the error is dropped
                ' silently and the receipts stay unmarked.
                sRMPOS.Abort()
                If IstiThreadPaPrikaziProgres Then
                    GlobalServiceMessage("POSForm-RazmjenaProc", ex.ToString)
                End If

            End Try
        End If

        Finally
        clPos.Dispose()

        ZatvoriProgres2Formu()

        bRazmjenaUToku = False
        End Try

    End Sub
#End Region

#Region "   Pomocne funkcije za UI threadove "

    Private Sub PrikaziProgres2Formu(tekst As String)


        ' When called from a worker thread, the method calls itself on the form's UI thread,
        ' passing the text as its only argument.
        If Me.InvokeRequired Then
            ' setting up thread unsafe property via delegate/invoke method
            Dim d As UpdateUIProgresFormDelegat = New UpdateUIProgresFormDelegat(AddressOf PrikaziProgres2Formu)
            Dim args(0) As Object
            args(0) = tekst

            Invoke(d, args)
            Exit Sub
        End If

        ' Each call creates a new form and overwrites fPom2Form, which ZatvoriProgres2Formu later
        ' closes.
        fPom2Form = New PomocnaShow2Form

        fPom2Form.SetCaption("Sinhronizacija")
        fPom2Form.SetDescription(tekst)

        If Me.MdiParent IsNot Nothing Then

            fPom2Form.MdiParent = Me.MdiParent
            fPom2Form.Show()

        Else
            fPom2Form.Show(Me)
        End If


        fPom2Form.BringToFront()
        ' The short sleep and DoEvents let the progress form paint before the caller continues its
        ' blocking work.
        Thread.Sleep(50)
        Application.DoEvents()

    End Sub


    Private Delegate Sub UpdateUIZatvoriFormDelegate()
    Private Delegate Sub UpdateUIProgresFormDelegat(ByVal tekst As String)
    Private Sub ZatvoriProgres2Formu()

        ' fPom2Form must already be set, because InvokeRequired is read before the null check
        ' below.
        If fPom2Form.InvokeRequired Then
            Dim d As UpdateUIZatvoriFormDelegate = New UpdateUIZatvoriFormDelegate(AddressOf ZatvoriProgres2Formu)
            fPom2Form.Invoke(d)
            Exit Sub
        End If
        If fPom2Form IsNot Nothing Then
            fPom2Form.Close()
            Exit Sub

        End If

    End Sub


#End Region

    ''' <summary>
    ''' NSC and CONFIG cancel through OdustaniOdRacuna on FiskOutG. TRING sends a cancel request
    ''' followed by a reset request. Any other printer type does nothing.
    ''' </summary>
    Private Sub PonistiZahtjevZaPrint_NSC()

        Select Case FiskVrstaG
            Case FiskalniPrinter.NSC

                cNSC = New classNSCtxt
                cNSC.OdustaniOdRacuna(FiskOutG)
                cNSC.Dispose()

            Case FiskalniPrinter.TRING

                Dim stream As Stream = Nothing
                Dim output As String = ""

                cTRING = New classTringXML(FiskOutG, FiskInG)
                Try
                    stream = cTRING.prekiniracun
                    cTRING.PosaljiServeru(stream, output)
                    ' The first request's stream is disposed before the variable is reused, and
                    ' the second stream is disposed after the Try. Errors are swallowed so that
                    ' cTRING is still disposed.
                    If stream IsNot Nothing Then stream.Dispose()

                    stream = cTRING.resetzahtjevanaserveru
                    cTRING.PosaljiServeru(stream, output)
                Catch ex As Exception

                End Try

                cTRING.Dispose()
                If stream IsNot Nothing Then
                    stream.Dispose()
                End If

            Case FiskalniPrinter.CONFIG

                cCONFIG = New classConfig
                cCONFIG.OdustaniOdRacuna(FiskOutG)
                cCONFIG.Dispose()

        End Select

    End Sub


End Class
