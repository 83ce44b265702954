' Switches the main window between online and offline work against the cloud server and pushes
' locally cached documents up when the connection returns. OnOnLineOffLineTimerCallBack reacts to
' status reports and btnOnLineOffLine_ItemClick lets the user force either direction. Both share
' the globals gOnlineOffLine, gOnlineOfflineClient, gOnLineZLastKnownStatus and bNasilnoOffLine,
' so each path must leave them consistent for the other. RefreshTestServiceStart runs the service
' test on its own thread, and RefreshTestServiceEnd turns a result message into the new mode. On
' success it first runs Razmjena_Podataka to upload GK, SS and RM data, then queues thread-pool
' reloads of users and lookup tables. PrikazProgresaOsvjezavanja marshals progress captions onto
' the UI thread and can trigger a registered POS price-list refresh.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.Drawing.Drawing2D
Imports LineWin.classRMOffLine
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region "Definicije za osvjesavanje POS CJENOVNIKA radnih naloga"

    ''' <summary>
    ''' PrikazProgresaOsvjezavanja uses this signature to re-invoke itself through the status bar
    ''' when called off the UI thread.
    ''' </summary>
    Public Delegate Sub DelegatUI(ByVal str As String)
    Public Delegate Sub DolazakDelegat()
    Public Delegate Sub OsvjeziDelegate()


#End Region

    ''' <summary>
    ''' numbeR selects the action: 0 processes a status report, 1 only shows message in the status
    ''' bar, and any other value does nothing. Status 0 means offline, positive values mean online,
    ''' and -1 is the last-known value before the first report.
    ''' </summary>
    Public Sub OnOnLineOffLineTimerCallBack(message As String, numbeR As Integer, ByVal trenutniStatus As Int16, ByVal verzijaClouda As String)
        Select Case (numbeR)
            Case 0
                ' Glyph, rights and forms change only on an actual status change, and the new
                ' status is stored at the end. The status-bar captions below are cleared on every
                ' 0 report.
                If (gOnLineZLastKnownStatus <> trenutniStatus) Then
                    btnOnLineOffLine.Caption = message
                    ' Online to offline. Rights are reduced and all MDI children except the two
                    ' POS forms are closed, so open documents are lost. Errors from closing are
                    ' swallowed.
                    If (gOnLineZLastKnownStatus > 0 AndAlso trenutniStatus = 0) Then
                        btnOnLineOffLine.Glyph = My.Resources.Server_Crveno16

                        DefinicijaPravaUOffLineNacinu()
                        Try
                            For Each ChildForm As DevExpress.XtraEditors.XtraForm In Me.MdiChildren
                                If ChildForm.Name <> "POSForm" AndAlso ChildForm.Name <> "TouchPOSForm" Then
                                    ChildForm.Close()
                                End If
                            Next
                        Catch : End Try


                        porukicaInfo = New DevExpress.XtraBars.Alerter.AlertInfo("lorneTra EDI - OffLine", "Nema konekcije prema Cloud serveru, aplikacija prelazi u OffLine način rada!", My.Resources.LineWin32)
                        PorukicaCallBack(porukicaInfo)

                    ElseIf (gOnLineZLastKnownStatus = 0) Then
                        ' Set only by the forced-offline choice on the button. That path also sets
                        ' the last status to 0, so the next nonzero report lands here. It then
                        ' skips the version check and just turns the glyph green.
                        If bNasilnoOffLine = True Then
                            bNasilnoOffLine = False
                            btnOnLineOffLine.Glyph = My.Resources.Server_Zeleno16
                            btnOnLineOffLine.Caption = message
                        Else
                            ' A cloud version different from VERZIJACLOUD_BL ends the process. It
                            ' writes the marker file and calls End, so nothing after this runs.
                            If String.Compare(VERZIJACLOUD_BL, verzijaClouda) <> 0 Then
                                WarningMessage("lorneTra Cloud servisi su upravo ažurirani. Program će se sada zatvoriti a vi trebate uraditi osvježavanje programa na najnoviju verziju prije nego ponovo pokrenete lorneTra EDI." & vbNewLine & "Samo kliknite dugme 'OK' kako bi pokrenuli proces ažuriranja.")
                                NapraviFajlAzurirajMe()
                                Application.Exit()
                                End
                            End If
                            btnOnLineOffLine.Glyph = My.Resources.Server_Zuto16
                        End If
                        ' After the three-second pause, the licence and the menu, function and
                        ' licence rights are rebuilt for online mode. This runs for both the
                        ' forced and the automatic return.
                        System.Threading.Thread.Sleep(3000)
                        PostaviLicencu(False)
                        DefinicijaPravaPoMenijima()
                        DefinicijaPravaPoFunkciji()
                        DefinicijaPravaPoLicenci()
                    ElseIf (gOnLineZLastKnownStatus = -1) Then
                        ' First report after start-up (last status -1). Statuses 1 to 3 are
                        ' treated as online and get the same version check. Any other value shows
                        ' red without changing rights. A change between two positive statuses, for
                        ' example 1 to 2, only updates the caption and the stored status.
                        If (trenutniStatus = 1 OrElse trenutniStatus = 2 OrElse trenutniStatus = 3) Then
                            btnOnLineOffLine.Glyph = My.Resources.Server_Zeleno16
                            If String.Compare(VERZIJACLOUD_BL, verzijaClouda) <> 0 Then
                                WarningMessage("Došlo je do važne promjene na lorneTra Cloud Servisima. Program će se sada zatvoriti a vi trebate uraditi osvježavanje prije nego ponovo pokrenete lorneTra EDI." & vbNewLine & "Samo kliknite dugme 'OK' kako bi pokrenuli proces ažuriranja.")
                                NapraviFajlAzurirajMe()
                                Try
                                    Application.Exit()
                                    End
                                Catch : End Try
                            End If
                        Else
                            btnOnLineOffLine.Glyph = My.Resources.Server_Crveno16
                        End If
                    End If
                    ' Stored even when no branch matched, so the next report compares against this
                    ' value.
                    gOnLineZLastKnownStatus = trenutniStatus
                End If

                StaticTekstBar.Caption = String.Empty
                PrikazOsvjezavanjaBar.Caption = String.Empty

                Exit Select
            ' Text-only report: the status-bar caption changes, with no state change and no status
            ' comparison.
            Case 1
                StaticTekstBar.Caption = message
                Exit Select
        End Select
    End Sub


    ''' <summary>
    ''' Acts on three states. Online with client 0 asks to go online. Online with client 1 asks to
    ''' force offline. Forced offline with client 0 asks to return. Any other combination ignores
    ''' the click.
    ''' </summary>
    Private Sub btnOnLineOffLine_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOnLineOffLine.ItemClick
        ' The server side is already online, so only the background test is started and the client
        ' flag is set to 1 at once. gX and gY are reset before the test runs.
        If gOnlineOffLine = OnlineOffLine.OnLine And gOnlineOfflineClient = 0 Then
            ShowYesNo(LR(2741, -1), LR(2743, -1), "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.YES Then
                RefreshTestServiceStart()
                gX = 0
                gY = 0
                gOnlineOfflineClient = 1
                btnOnLineOffLine.Caption = "Server Online | Client Online"
                btnOnLineOffLine.Glyph = My.Resources.Server_Zeleno16
            End If
        ElseIf gOnlineOffLine = OnlineOffLine.OnLine AndAlso gOnlineOfflineClient = 1 Then
            ShowYesNo(LR(2742, -1), "", "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.YES Then
                ' The flag plus last status 0 make the timer callback treat the next online report
                ' as the end of a forced offline period. The timer is stopped first so no report
                ' arrives while the state is being switched.
                bNasilnoOffLine = True
                cOnLineOffLine.ZaustaviTajmer()
                gOnlineOffLine = OnlineOffLine.OffLine
                gOnlineOfflineClient = 0
                gOnLineZLastKnownStatus = 0
                btnOnLineOffLine.Caption = "Server Offline | Client Offline"
                btnOnLineOffLine.Glyph = My.Resources.Server_Crveno16
                DefinicijaPravaUOffLineNacinu()
                Try
                    For Each ChildForm As DevExpress.XtraEditors.XtraForm In Me.MdiChildren
                        ' POSForm and TouchPOSForm stay open here, as on the automatic offline
                        ' path at 70.
                        If ChildForm.Name <> "POSForm" AndAlso ChildForm.Name <> "TouchPOSForm" Then
                            ChildForm.Close()
                        End If
                    Next
                Catch : End Try

                ' Stops the sync thread. Any exception, such as one from a thread that was never
                ' created, is swallowed.
                Try
                    SyncOnLineOffLineThread.Abort()
                Catch ex As Exception

                End Try

            End If
        ElseIf bNasilnoOffLine = True AndAlso gOnlineOffLine = OnlineOffLine.OffLine AndAlso gOnlineOfflineClient = 0 Then
            ' Return from forced offline. The mode flags are set to online before the test and
            ' re-initialisation run, and RefreshTestServiceEnd can still set them back to offline.
            ShowYesNo(LR(2741, -1), LR(2743, -1), "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.YES Then
                gOnlineOffLine = OnlineOffLine.OnLine
                gOnlineOfflineClient = 1
                RefreshTestServiceStart()
                InicijalizacijaOnLineOffLine()
            End If
        End If
    End Sub


#Region " Lokalizacija masovnih procesa"

    ''' <summary>
    ''' Shows the alert anchored to this form. The offline transition uses it for its notice.
    ''' </summary>
    Friend Sub PorukicaCallBack(ByVal myInfo As DevExpress.XtraBars.Alerter.AlertInfo)
        AlertPoruke.Show(Me, myInfo)
    End Sub

#End Region


    ''' <summary>
    ''' Each call creates a new service object and a new thread and overwrites
    ''' RefreshTestServiceThread. The thread is background, so it does not keep the process alive on
    ''' exit, and it is set to STA before Start, the only point where the apartment can be set.
    ''' </summary>
    Sub RefreshTestServiceStart()
        Dim KlasaRTS As classRefreshTestService
        KlasaRTS = New classRefreshTestService(Me)

        RefreshTestServiceThread = New System.Threading.Thread(AddressOf KlasaRTS.RefreshService)
        RefreshTestServiceThread.Name = "Test"
        RefreshTestServiceThread.IsBackground = True
        RefreshTestServiceThread.SetApartmentState(Threading.ApartmentState.STA)
        RefreshTestServiceThread.Start()
    End Sub

    ''' <summary>
    ''' An empty message means the test failed, and both flags go to offline. Any other text runs
    ''' the upload synchronously and only then marks the client and server online.
    ''' </summary>
    Sub RefreshTestServiceEnd(ByVal MyMessage As String)
        If (MyMessage = "") Then
            gOnlineOfflineClient = 0
            gOnlineOffLine = OnlineOffLine.OffLine
        Else
            Razmjena_Podataka()
            gOnlineOfflineClient = 1
            gOnlineOffLine = OnlineOffLine.OnLine
        End If

        ' The reloads are queued in both cases and run concurrently, with no order among them.
        ' State 4 is passed unchanged to each Queue method.
        Threading.ThreadPool.QueueUserWorkItem(Sub()
                                                   RefreshColUsers()
                                               End Sub)
        Threading.ThreadPool.QueueUserWorkItem(AddressOf classKonta.QueueKonta, 4)
        Threading.ThreadPool.QueueUserWorkItem(AddressOf classPartneri.QueuePartneri, 4)

        Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikliKategorije.QueueGrupeArtikala, 4)

        Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 4)
        Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikalBarkodovi, 4)

        Threading.ThreadPool.QueueUserWorkItem(AddressOf classSklad.QueueSklad, 4)
        Threading.ThreadPool.QueueUserWorkItem(AddressOf classSklad.QueueSkladUserRights, 4)
        Threading.ThreadPool.QueueUserWorkItem(AddressOf classSklad.QueueSkladPOS, 4)

        Threading.ThreadPool.QueueUserWorkItem(AddressOf classCjenovnik.QueueSkladCijene_Stream, 4)
        Threading.ThreadPool.QueueUserWorkItem(AddressOf classCarinskeTarife.QueueCarinskeTarife, 4)

    End Sub

    ''' <summary>
    ''' Runs three independent uploads (GK, SS, RM). For each one, an empty in-memory table is first
    ''' refilled from its XML cache, and the upload is skipped if it is still empty. A local cache
    ''' is deleted only when the server call raised no exception and returned no message, so failed
    ''' data stays cached for the next attempt.
    ''' </summary>
    Private Sub Razmjena_Podataka()
        Dim PovratnePoruke As String = ""
        Dim BezProblema As Boolean = True

        Dim MojDataSet As DataSet = New DataSet("Razmjena")
        Dim RazmjenaDS As New DataSet

        'GK Razmjena 
        If classGKDnevni.cachoGKMaster.Rows.Count = 0 Then
            ' Non-empty in-memory rows are sent as they are without reading the cache. Cache read
            ' errors are swallowed and end up as "nothing to send".
            classGKDnevni.cachoGKMaster_CreateStructure()
            Try
                RazmjenaDS = XML_Cache("tblGKMaster")
                If Not (RazmjenaDS Is Nothing) AndAlso RazmjenaDS.Tables.Count > 0 Then
                    classGKDnevni.cachoGKMaster.Merge(RazmjenaDS.Tables(0).Copy)
                End If
            Catch : End Try
            If classGKDnevni.cachoGKMaster.Rows.Count = 0 Then
                BezProblema = False
            Else
                BezProblema = True
            End If
        End If

        If BezProblema Then
            Dim BL_serviceGK As New CloudGK.CloudGKClient
            BL_serviceGK.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            BL_serviceGK.ClientCredentials.UserName.Password = gAutoLoginPassword
            BL_serviceGK.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

            Dim gkMaster As DataTable
            gkMaster = New DataTable("tblGKMaster")
            gkMaster = classGKDnevni.cachoGKMaster.Copy()
            ' These columns are removed from a copy only, so the cached table keeps them. Columns
            ' that are absent are skipped.
            If gkMaster.Columns.Contains("K_OPISKONTA") Then gkMaster.Columns.Remove("K_OPISKONTA")
            If gkMaster.Columns.Contains("ObrJedNaziv") Then gkMaster.Columns.Remove("ObrJedNaziv")
            If gkMaster.Columns.Contains("PARTNER") Then gkMaster.Columns.Remove("PARTNER")
            If gkMaster.Columns.Contains("Protukonto") Then gkMaster.Columns.Remove("Protukonto")
            If gkMaster.Columns.Contains("K_TIPKONTA") Then gkMaster.Columns.Remove("K_TIPKONTA")
            If gkMaster.Columns.Contains("VEZNIDOK") Then gkMaster.Columns.Remove("VEZNIDOK")

            MojDataSet.Tables.Clear()
            MojDataSet.Tables.Add(gkMaster)

            Try
                ' PovratnePoruke is checked after the call, and any text in it is shown instead of
                ' deleting the cache. Failures abort the client so the next section gets a fresh
                ' one.
                BL_serviceGK.RazmjenaGK(gFirmaGUID, MojDataSet, PovratnePoruke)
                BL_serviceGK.Close()
            Catch ex As Exception
                BL_serviceGK.Abort()
                BezProblema = False
                MsgBox(ex.ToString)
            Finally
                MojDataSet.Dispose()
            End Try

            If PovratnePoruke <> String.Empty Then
                MsgBox(PovratnePoruke)
            ElseIf BezProblema Then
                Cache_Delete("tblGKMaster", True)
            End If
            If Not (gkMaster Is Nothing) Then gkMaster.Dispose()
        End If

        'SKL Razmjena
        BezProblema = True
        ' Same pattern for tblSSMaster. The dataset loaded for GK is cleared and disposed before
        ' the SS cache is read into the same variable.
        If classSSDnevni.cachoSSMaster.Rows.Count = 0 Then
            classSSDnevni.cachoSSMaster_CreateStructure()
            If Not (RazmjenaDS Is Nothing) Then
                RazmjenaDS.Clear()
                RazmjenaDS.Dispose()
            End If
            Try
                RazmjenaDS = XML_Cache("tblSSMaster")
                If Not (RazmjenaDS Is Nothing) AndAlso RazmjenaDS.Tables.Count > 0 Then
                    classSSDnevni.cachoSSMaster.Merge(RazmjenaDS.Tables(0).Copy)
                End If
            Catch ex As Exception

            End Try
            If classSSDnevni.cachoSSMaster.Rows.Count = 0 Then
                BezProblema = False
            Else
                BezProblema = True
            End If
        End If

        If BezProblema Then
            Dim BL_serviceGK As New CloudGK.CloudGKClient
            BL_serviceGK.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            BL_serviceGK.ClientCredentials.UserName.Password = gAutoLoginPassword
            BL_serviceGK.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

            MojDataSet.Tables.Clear()
            MojDataSet.Tables.Add(classSSDnevni.cachoSSMaster.Copy)
            Try
                BL_serviceGK.RazmjenaSS(gFirmaGUID, MojDataSet, PovratnePoruke)
                BL_serviceGK.Close()
            Catch ex As Exception
                BL_serviceGK.Abort()
                BezProblema = False
                MsgBox(ex.ToString)
            Finally
                MojDataSet.Dispose()
            End Try

            If PovratnePoruke <> String.Empty Then
                MsgBox(PovratnePoruke)
            ElseIf BezProblema Then
                Cache_Delete("tblSSMaster", True)
            End If
        End If

        'RM Razmjena
        BezProblema = True
        ' RM is checked at dataset level. With no tables, the structure is created and the whole
        ' cached dataset is merged, and tblRMZag header rows decide whether to send. The merge
        ' needs that table to exist after CreateStructure.
        If cachoRM.Tables.Count = 0 Then
            classRMOffLine.CreateStructure()
            If Not (RazmjenaDS Is Nothing) Then
                RazmjenaDS.Clear()
                RazmjenaDS.Dispose()
            End If
            Try
                RazmjenaDS = XML_Cache("RM")
                If Not (RazmjenaDS Is Nothing) AndAlso RazmjenaDS.Tables.Count > 0 Then
                    cachoRM.Merge(RazmjenaDS.Copy)
                End If
            Catch ex As Exception

            End Try
            If cachoRM.Tables("tblRMZag").Rows.Count = 0 Then
                BezProblema = False
            Else
                BezProblema = True
            End If
        End If

        If BezProblema Then
            Dim BL_serviceGK As New CloudGK.CloudGKClient
            BL_serviceGK.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            BL_serviceGK.ClientCredentials.UserName.Password = gAutoLoginPassword
            BL_serviceGK.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

            MojDataSet.Tables.Clear()
            MojDataSet.Dispose()

            MojDataSet = New DataSet("RM")

            ' The whole RM dataset, all tables, is sent as a copy, replacing the empty dataset
            ' created just above.
            MojDataSet = cachoRM.Copy
            Dim m_Status As Integer = 0
            Try
                ' RM reports through a returned message and m_Status. The cache is removed only
                ' for an empty message with status 1. An empty message with any other status warns
                ' and keeps the cache.
                PovratnePoruke = BL_serviceGK.RazmjenaRM(gFirmaGUID, MojDataSet, m_Status)
                BL_serviceGK.Close()
                If Not (String.IsNullOrEmpty(PovratnePoruke)) Then
                    WarningMessage(PovratnePoruke)
                Else
                    If m_Status = 1 Then
                        Cache_Delete("RM", True)
                    Else
                        WarningMessage("Razmjena nije uspjela bez greške na serveru. Pokušajte ponovo kasnije!")
                    End If
                End If
            Catch ex As Exception
                BL_serviceGK.Abort()
                MsgBox(ex.ToString)
            Finally
                MojDataSet.Dispose()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Called just before the process exits on a cloud version mismatch. It writes the value of
    ''' NewInt() as text to AzurirajMe.txt in My Documents, overwriting any earlier file, and
    ''' ignores write errors.
    ''' </summary>
    Private Sub NapraviFajlAzurirajMe()
        Try
            IO.File.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AzurirajMe.txt"), CStr(NewInt()))
        Catch EX As Exception

        End Try
    End Sub


#Region "Cjenovnici - PRODAJNI MIX cijene "

    ''' <summary>
    ''' Registers the callback PrikazProgresaOsvjezavanja runs on the UI thread after the
    ''' "Cjenovnici" refresh. Setting Nothing disables it.
    ''' </summary>
    Public WriteOnly Property RefreshPOSCjenovnikDelegat As RefreshDelegat
        Set(value As RefreshDelegat)
            _RefreshPosDelegat = value
        End Set
    End Property


    Friend Sub PrikazProgresaOsvjezavanja(mojeIme As String)

        'Delegat - kada pozivamo iz drugog threda
        'Ne dirati ove delegate
        Dim delegatPrikaza As MainForm.DelegatUI
        Dim args() As Object

        ' Off the UI thread, the call is repeated synchronously through Invoke with the same name,
        ' so the else branch always runs on the UI thread.
        If RibbonStatusBar1.InvokeRequired = True Then
            args = New Object() {mojeIme}

            delegatPrikaza = New DelegatUI(AddressOf PrikazProgresaOsvjezavanja)
            Me.RibbonStatusBar1.Invoke(delegatPrikaza, args)
        Else
            ' curProgress cycles from 1 to 11. At 11 the next call resets it to 0, clears the
            ' caption and counts to 1, and the caption is set again straight after.
            If curProgress > 10 Then
                curProgress = 0
                PrikazOsvjezavanjaBar.Caption = String.Empty
            End If
            curProgress += 1
            PrikazOsvjezavanjaBar.Caption = "Osvježavanje " & mojeIme
            If Not _RefreshPosDelegat Is Nothing AndAlso mojeIme = "Cjenovnici" Then
                _RefreshPosDelegat.Invoke()
            End If

        End If
    End Sub

#End Region


    ''' <summary>
    ''' Returns True only for one exact rights profile of the current user in firm gFirmaGUID.
    ''' Racuni and Rabat_Kolicina must be 1, ELPOS must be 5, and every other listed right must be
    ''' 0. Any other value, for example Racuni = 2, returns False. AndAlso stops at the first
    ''' mismatch, so UserRights is looked up once per condition until then.
    ''' </summary>
    Private Function JeLiPosebniKorisnik_u_DELUXu() As Boolean
        Dim vraceno As Boolean = False
        If GetUser.UserRights(gFirmaGUID).Sistemski = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).PovratNaloga = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).GK = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Kalkulacije = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Predracuni = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Racuni = 1 _
            AndAlso GetUser.UserRights(gFirmaGUID).ELPOS = 5 _
            AndAlso GetUser.UserRights(gFirmaGUID).Nivelacije = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Inventure = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Prijenosnice = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).DefSkladista = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).OstaliDokumenti = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Ambalaza = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Uprosjecenje = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).RadniServisi = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).RadniNalozi = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Sifrarnici = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Cjenovnici = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).UlazSiS = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Profit = 0 _
            AndAlso GetUser.UserRights(gFirmaGUID).Rabat_Kolicina = 1 _
            AndAlso GetUser.UserRights(gFirmaGUID).Nivelacije = 0 Then
            vraceno = True
        End If

        Return vraceno
    End Function


End Class
