' Ribbon click handlers of the main MDI form that open tools for software administration, property
' management, the build model, help and the vehicle-service module, and that start the background
' online-status check. Most handlers follow one path: they may check the shared gOnlineOffLine
' flag, call SetHourGlass(True), create a child form, set any mode property on it, attach it to
' this form as MDI parent and show it. Handlers gated on the flag call OpcijaNijeDostupnaUOffLine
' instead of opening anything while offline, and the ungated ones open in either state. A few
' handlers call services directly and show the returned error text or result. The report handlers
' reuse VB default form instances by closing them before showing them again.
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.XtraEditors
Imports System.Threading
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.Spreadsheet
Imports DevExpress.LookAndFeel.Design
Imports DevExpress.XtraCharts
Imports System.Runtime.Serialization.Formatters.Binary
Imports DevExpress.Office.Layout
Imports DevExpress.Utils.Menu
Imports System.Data.SqlTypes
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports System.ServiceModel

Partial Public Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Upravljanje softverom    "

    ''' <summary>
    ''' Each handler of this shape reads the shared gOnlineOffLine flag at click time, so the same
    ''' button opens the form while online and only calls OpcijaNijeDostupnaUOffLine while offline.
    ''' A new form instance is created on every click, so repeated clicks open separate windows.
    ''' MdiParent is set before Show so the window appears inside this main form rather than as a
    ''' top-level window.
    ''' </summary>
    Private Sub ALMalCardGrupe_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALMalCardGrupe.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New MALGrupeKartica
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' This handler is attached to the ALMalBonitetniPeriodi item. Unlike most online-gated
    ''' handlers here, it shows its form without calling SetHourGlass first.
    ''' </summary>
    Private Sub ALMalCardVrste_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALMalBonitetniPeriodi.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim frm As New MALBonitetniPeriodi
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALMalCardAkcije_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALMalCardAkcije.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim frm As New MALSpecijaleAkcije
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALAVR_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALAVR.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim VezaSaLinijom As New ALAVRManagerForm
            VezaSaLinijom.MdiParent = Me
            VezaSaLinijom.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALUgovoriTemplate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALUgovoriTemplate.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New UgovoriTemplateForm
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALLFisalizacija_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALLFisalizacija.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New FiskalizacijaForm
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALL_Cloud_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALL_CloudCallCentar.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New CallCentarForm
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALKontole_UprisjecenjeNC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALKontole_UprisjecenjeNC.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New UprosjecenjeNC
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALKontole_UplateMP_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALKontole_UplateMP.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New FaktureNPForm
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' Asks the CloudGK web service for a posting check of the current firm and shows the returned
    ''' HTML through MyNotePad. This handler has no gOnlineOffLine check, so when the service cannot
    ''' be reached the failure surfaces through the exception branch.
    ''' </summary>
    Private Sub ALKontrole_Knjizenja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALKontrole_Knjizenja.ItemClick

        ' A fresh client proxy is built on every click. Credentials come from the auto-login
        ' globals, and the endpoint address is resolved at run time by Get_BL_Service_URI,
        ' replacing whatever address the proxy was constructed with.
        Dim GKP As New CloudGK.CloudGKClient

        GKP.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        GKP.ClientCredentials.UserName.Password = gAutoLoginPassword
        GKP.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim GreskaServisa As String = ""
        Dim HTMLString As String = ""

        Try
            ' GreskaServisa starts empty and is read after the call as the service's error text.
            ' Any non-empty value is shown with a Service: prefix and nothing goes to the notepad.
            ' Close runs before that check, so the channel is released on both outcomes.
            HTMLString = GKP.ProvjereKnjizenja(gFirmaGUID, GreskaServisa)
            GKP.Close()
            If GreskaServisa <> "" Then
                MsgBox("Service:" & GreskaServisa)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort is used here rather than Close because Close on a faulted WCF channel can
            ' itself throw. This branch also catches a failure raised by Close on the success
            ' path. The Local: prefix separates client-side failures from errors reported by the
            ' service.
            GKP.Abort()
            MsgBox("Local:" & ex.ToString)
            Exit Sub
        End Try

        ' Reached only when the call and Close both succeeded and GreskaServisa stayed empty.
        MyNotePad(HTMLString)

    End Sub

    Private Sub ALKontroleRM_GK_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALKontroleRM_GK.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New AL_KontrolaRMGK
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALKontrola_Robno_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALKontrola_Robno.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New RMKontrolaRobnoForm
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALKontole_Cijene_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALKontole_Cijene.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New ALKontrolaCijenaForm
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' Runs the Trim_Sifre service routine synchronously on the UI thread; it returns an error
    ''' string that is empty on success. This handler refreshes nothing in the running program,
    ''' which is why the closing message tells the user to clear the cache and restart.
    ''' </summary>
    Private Sub btnALTRIM_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnALTRIM.ItemClick

        Dim GreskaServisa As String = ""

        GreskaServisa = classGKServisi.Trim_Sifre
        If GreskaServisa <> "" Then
            MsgBox(GreskaServisa)
            Exit Sub
        End If

        MsgBox("TRIM završen. Sad uradite Clear Cache (Alati, O programu, Clear Cache) i pokrenite ponovo program.")

    End Sub

    ''' <summary>
    ''' Uses the same contract as btnALTRIM: JIB_PIB returns an empty string on success, and any
    ''' other text is shown and ends the handler. The closing message offers a partner refresh as an
    ''' alternative to clearing the cache.
    ''' </summary>
    Private Sub btnALJIBPIB_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnALJIBPIB.ItemClick

        Dim GreskaServisa As String = ""

        GreskaServisa = classGKServisi.JIB_PIB
        If GreskaServisa <> "" Then
            MsgBox(GreskaServisa)
            Exit Sub
        End If

        MsgBox("JIB <-> PIB završen. Sad uradite Clear Cache (Alati, O programu. Clear Cache) i pokrenite ponovo program, ili uradite Refresh Partnera.")

    End Sub

    Private Sub ALKontole_FaktPred_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALKontole_FaktPred.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New FakturePredacuniKontrola
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' The two Zadruge handlers share one form class and differ only in the constructor argument: 0
    ''' here, 1 in btnALIzlazZadruge.
    ''' </summary>
    Private Sub btnALUlazZadruge_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnALUlazZadruge.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New ZadrugeForm(0)
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub btnALIzlazZadruge_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnALIzlazZadruge.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New ZadrugeForm(1)
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALQuaremexImport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALQuaremexImport.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New ALQuaremexImportForm
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALZZOIRmport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALZZOIRImport.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Reuses the Quaremex import form. isZENDELOR is set before Show so the value is already
            ' in place when the form first displays.
            Dim frm As New ALQuaremexImportForm
            frm.MdiParent = Me
            frm.isZENDELOR = 1
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

#End Region

#Region "Upravljanje Nekretninama"

    ''' <summary>
    ''' myPosiljalac is assigned an empty string before Show, so the value is in place before the
    ''' form first displays. The realObjekti, realPoslovni and both Vrste handlers pass the same
    ''' empty value.
    ''' </summary>
    Private Sub realUgovori_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realUgovori.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New RealUgovoriForm
            frm.myPosiljalac = ""
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' Every individual-consumption handler opens the same IndividualnaPotrosnjaForm and differs
    ''' only in the TipPotrosnje value, which is set before Show. None of them checks
    ''' gOnlineOffLine, so they also open while offline.
    ''' </summary>
    Private Sub realIPStruja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realIPStruja.ItemClick

        SetHourGlass(True)
        Dim frm As New IndividualnaPotrosnjaForm
        frm.MyTipPotrosnje = IndividualnaPotrosnjaForm.TipPotrosnje.Struja
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realIPVoda_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realIPVoda.ItemClick

        SetHourGlass(True)
        Dim frm As New IndividualnaPotrosnjaForm
        frm.MyTipPotrosnje = IndividualnaPotrosnjaForm.TipPotrosnje.Voda
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realIPPlin_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realIPPlin.ItemClick

        SetHourGlass(True)
        Dim frm As New IndividualnaPotrosnjaForm
        frm.MyTipPotrosnje = IndividualnaPotrosnjaForm.TipPotrosnje.Plin
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realIPToplaVoda_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realIPToplaVoda.ItemClick

        SetHourGlass(True)
        Dim frm As New IndividualnaPotrosnjaForm
        frm.MyTipPotrosnje = IndividualnaPotrosnjaForm.TipPotrosnje.ToplaVoda
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realIPGrijanje_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realIPGrijanje.ItemClick

        SetHourGlass(True)
        Dim frm As New IndividualnaPotrosnjaForm
        frm.MyTipPotrosnje = IndividualnaPotrosnjaForm.TipPotrosnje.Grijanje
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realIPHladjenje_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realIPHladjenje.ItemClick

        SetHourGlass(True)
        Dim frm As New IndividualnaPotrosnjaForm
        frm.MyTipPotrosnje = IndividualnaPotrosnjaForm.TipPotrosnje.Hladjenje
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realIPLozUlje_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realIPLozUlje.ItemClick

        SetHourGlass(True)
        Dim frm As New IndividualnaPotrosnjaForm
        frm.MyTipPotrosnje = IndividualnaPotrosnjaForm.TipPotrosnje.LozUlje
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realIPPromet_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realIPPromet.ItemClick

        SetHourGlass(True)
        Dim frm As New IndividualnaPotrosnjaForm
        frm.MyTipPotrosnje = IndividualnaPotrosnjaForm.TipPotrosnje.Promet
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realIPGodisnji_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realIPGodisnji.ItemClick

        SetHourGlass(True)
        Dim frm As New IndividualnaPotrosnjaForm
        frm.MyTipPotrosnje = IndividualnaPotrosnjaForm.TipPotrosnje.Godisnji
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realObjekti_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realObjekti.ItemClick

        SetHourGlass(True)
        Dim frm As New RealObjektiForm
        frm.MdiParent = Me
        frm.myPosiljalac = ""
        frm.Show()

    End Sub

    Private Sub realPoslovni_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realPoslovni.ItemClick

        SetHourGlass(True)
        Dim frm As New PoslovniProstoriForm
        frm.MdiParent = Me
        frm.myPosiljalac = ""
        frm.Show()

    End Sub

    Private Sub realVrsteIzvedbe_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realVrsteIzvedbe.ItemClick

        SetHourGlass(True)
        Dim frm As New VrstaIzvedbeForm
        frm.MdiParent = Me
        frm.myPosiljalac = ""
        frm.Show()

    End Sub

    Private Sub realVrsteDjelatnosti_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realVrsteDjelatnosti.ItemClick

        SetHourGlass(True)
        Dim frm As New VrstaDjelatnostiForm
        frm.MdiParent = Me
        frm.myPosiljalac = ""
        frm.Show()

    End Sub

    Private Sub realCijene_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realCijene.ItemClick

        SetHourGlass(True)
        Dim frm As New RealCijeneForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realAuto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realAuto.ItemClick

        SetHourGlass(True)
        Dim frm As New RealAutoFaktureSELRENEX
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub realFakture_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        SetHourGlass(True)
        Dim frm As New FUFaktureForm
        frm.MdiParent = Me
        frm.VrstaDokumenta = VrsteDokumenata.VeleprodajneFakture
        frm.Show()

    End Sub

    Private Sub realUskladjivanje_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realUskladjivanje.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim frm As New RealUskladjivanjeFrom
            frm.MdiParent = Me
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub realEurostat_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles realEurostat.ItemClick

        SetHourGlass(True)
        Dim frm As New RealEurostatForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    ''' <summary>
    ''' RealPivotPartnerForm is the VB default instance, not a new object. Closing it first disposes
    ''' any open copy, and the next reference to the default instance yields a new form, so the new
    ''' MyPosiljalc value lands on a fresh window. The empty Catch ignores any failure raised by
    ''' that Close.
    ''' </summary>
    Private Sub btnRealIzvjestajKupci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRealIzvjestajKupci.ItemClick

        SetHourGlass(True)
        Try
            RealPivotPartnerForm.Close()
        Catch ex As Exception

        End Try
        RealPivotPartnerForm.MdiParent = Me
        RealPivotPartnerForm.MyPosiljalc = "Kupci"
        RealPivotPartnerForm.Show()

    End Sub

    ''' <summary>
    ''' Follows the same close-and-reopen sequence as the Kupci report, with only MyPosiljalc
    ''' differing. Because both buttons share one default instance, opening one of these two reports
    ''' closes the other.
    ''' </summary>
    Private Sub btnRealIzvjestajiDobavljaci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRealIzvjestajiDobavljaci.ItemClick

        SetHourGlass(True)
        Try
            RealPivotPartnerForm.Close()
        Catch ex As Exception

        End Try
        RealPivotPartnerForm.MdiParent = Me
        RealPivotPartnerForm.MyPosiljalc = "Dobavljaci"
        RealPivotPartnerForm.Show()

    End Sub

    ''' <summary>
    ''' Uses the same close-then-show sequence on the RealReportForm default instance, so a second
    ''' click replaces the open window instead of adding another.
    ''' </summary>
    Private Sub btnRealExcel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRealExcel.ItemClick

        SetHourGlass(True)
        Try
            RealReportForm.Close()
        Catch ex As Exception

        End Try
        RealReportForm.MdiParent = Me
        RealReportForm.Show()

    End Sub

    ''' <summary>
    ''' RealUpitnaForm follows the same default-instance pattern: the previous window is closed, any
    ''' error from Close is swallowed, and the form is shown again.
    ''' </summary>
    Private Sub btnRealIzvjestaji_Rekapitulacija_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRealIzvjestaji_Rekapitulacija.ItemClick

        SetHourGlass(True)
        Try
            RealUpitnaForm.Close()
        Catch ex As Exception

        End Try
        RealUpitnaForm.MdiParent = Me
        RealUpitnaForm.Show()

    End Sub

#End Region

#Region "Buil model"

    ''' <summary>
    ''' Build-model forms open without an online check. Within this region, only the Excel import
    ''' checks a user right.
    ''' </summary>
    Private Sub buildNormativi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles buildNormativi.ItemClick

        SetHourGlass(True)
        Dim frm As New BuildNormeForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub buildPonude_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles buildPonude.ItemClick

        SetHourGlass(True)
        Dim frm As New BuildPonudeForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub buildMaterijali_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles buildMaterijali.ItemClick

        SetHourGlass(True)
        Dim frm As New BuildMaterijalSifrarnnik
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub buildMasine_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles buildMasine.ItemClick

        SetHourGlass(True)
        Dim frm As New BuildMasineSifrarnnik
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub buildImportExcel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles buildImportExcel.ItemClick

        ' Returns without opening the import when the current user's mnuBuild right for gFirmaGUID
        ' equals 1; any other value lets the form open. UserRights is indexed by the firm, so the
        ' same user can get a different result in another firm.
        If GetUser.UserRights(gFirmaGUID).mnuBuild = 1 Then Exit Sub

        SetHourGlass(True)
        Dim frm As New BuildImportExcelForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

#End Region

#Region "HELP - Pomoc"

    Private Sub btnPOMOProgramu_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPOMOProgramu.ItemClick

        ' Shown modally with this form as owner, so the main window stays blocked until the About
        ' dialog closes.
        AboutForm.ShowDialog(Me)
    End Sub

    Private Sub btnPOMPomoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPOMPomoc.ItemClick

        HelpPoziv(String.Empty)
    End Sub

    Private Sub btnPOMResetProzora_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPOMResetProzora.ItemClick

        ' Reset svih profila: Sve fajlove u My Documents i tabelu u bazi
        ShowYesNo(LR(1301, -1), LR(1811, -1), "lorneTra EDI", False)
        ' ShowYesNo leaves its answer in the shared gYesNo. Only an explicit NO stops the reset;
        ' any other value continues to the file deletion.
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        'resetuj fajlove
        Dim MojFolder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & System.IO.Path.DirectorySeparatorChar
        Dim Dir As New DirectoryInfo(MojFolder)
        For Each Fajl As FileInfo In Dir.GetFiles("Line_*.xml")

            ' A file that cannot be deleted throws out of the loop, which leaves the remaining
            ' files and the database settings untouched.
            Fajl.Delete()

        Next

        ' Database settings are removed only for the current user and only after every matching
        ' file was deleted. colInfo is disposed right after the single RemoveAll call.
        Dim colInfo As New colUserSettings
        colInfo.RemoveAll(GetUser.UserID)

        colInfo.Dispose()


    End Sub

#End Region

#Region "Individualna potrosnja - SV"

    ''' <summary>
    ''' Vehicle-service forms open with no SetHourGlass call and no online check.
    ''' </summary>
    Private Sub btnSV_Postavke_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSV_Postavke.ItemClick

        Dim frm As New SVPostavkeForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub btnSV_Norme_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSV_Norme.ItemClick

        Dim frm As New SVNormativiForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub btnSV_Karoserija_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSV_Karoserija.ItemClick

        Dim frm As New SVKaroserija
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub btnSV_Vrste_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSV_Vrste.ItemClick

        Dim frm As New SVVrsteVozila
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub btnSV_Marke_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSV_Marke.ItemClick

        Dim frm As New SVMarkeVozila
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub btnSV_Vozila_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSV_Vozila.ItemClick

        Dim frm As New SVVozila
        frm.MdiParent = Me
        frm.Show()

    End Sub

    ''' <summary>
    ''' The two Nalozi handlers share SVNaloziForm and differ only in MyVS, which is set before
    ''' Show: 1 here and 2 for btnSV_MalNalozi.
    ''' </summary>
    Private Sub btnSV_VelNalozi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSV_VelNalozi.ItemClick

        Dim frm As New SVNaloziForm
        frm.MyVS = 1
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub btnSV_MalNalozi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSV_MalNalozi.ItemClick

        Dim frm As New SVNaloziForm
        frm.MyVS = 2
        frm.MdiParent = Me
        frm.Show()

    End Sub

    ''' <summary>
    ''' Both car-report buttons open UpitnaDatumiForm. The VrsteDokumenata value put in myPosiljalac
    ''' is the only thing that tells them apart.
    ''' </summary>
    Private Sub SER_Periodicni_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SER_Periodicni.ItemClick

        Dim frm As New UpitnaDatumiForm
        frm.MdiParent = Me
        frm.myPosiljalac = VrsteDokumenata.CarReportPeriodicni
        frm.Show()

    End Sub

    Private Sub SER_Kontrolni_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SER_Kontrolni.ItemClick

        Dim frm As New UpitnaDatumiForm
        frm.MdiParent = Me
        frm.myPosiljalac = VrsteDokumenata.CarReportKontrolni
        frm.Show()

    End Sub

#End Region

    ''' <summary>
    ''' Starts the online-status check on a dedicated thread. The classOnlineChack instance receives
    ''' this form and the value 8000 and is kept in cOnLineOffLine. Its CheckOnLineStatus method
    ''' becomes the thread body, and the thread object is kept in SyncOnLineOffLineThread.
    ''' </summary>
    Private Sub InicijalizacijaOnLineOffLine()

        cOnLineOffLine = New classOnlineChack(Me, 8000)

        SyncOnLineOffLineThread = New Thread(New ThreadStart(AddressOf cOnLineOffLine.CheckOnLineStatus))
        ' The name only labels the thread in debuggers and thread lists; nothing in this handler
        ' reads it.
        SyncOnLineOffLineThread.Name = "CheckOnLineStatus"
        ' IsBackground lets the process exit while CheckOnLineStatus is still running; without it,
        ' this thread would keep the application alive after the main form closes.
        SyncOnLineOffLineThread.IsBackground = True
        ' The apartment state has to be set before Start, because SetApartmentState throws on a
        ' thread that has already started.
        SyncOnLineOffLineThread.SetApartmentState(ApartmentState.STA)
        SyncOnLineOffLineThread.Start()

    End Sub

End Class
