' Handles the ribbon commands for the hotel module and the administration group, and each one
' opens a child window inside this MDI parent. Most hotel commands first need a chosen property in
' gHotel_ObjekatID and show SetHotelWarining if there is none. Many commands also need
' gOnlineOffLine to be OnLine and call OpcijaNijeDostupnaUOffLine when it is not. Single-window
' commands keep their form in a MainForm field such as fHotFrontDesk, fHotArivals or fHotCleaning,
' close the held instance and create a new one. The others build a fresh local form on each click.
' Several commands share one form type and pick its mode through MyPosiljalac, myVrsta or myTip,
' which is always set before Show.
Imports DevExpress.Data
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraScheduler.Services
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.Map

Partial Public Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Single-window command: a previous instance held in the field is closed before a new one is
    ''' made. Reopening starts a fresh form instead of bringing the old one forward.
    ''' </summary>
    Private Sub hotFrontDesk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotFrontDesk.ItemClick
        ' In Visual Basic a Nothing string compares equal to "", so an unset property ID also
        ' stops here.
        If gHotel_ObjekatID = "" Then
            ' The handler returns here before SetHourGlass, so a click with no property chosen
            ' leaves the cursor as it is and touches none of the form fields.
            SetHotelWarining()
            Exit Sub
        End If
        ' The hourglass goes on before the old window is closed and the new one is built, so it
        ' covers the close as well as the new form's construction and first load.
        SetHourGlass(True)
        ' Closing the held instance before the field is overwritten means a repeated click swaps
        ' the front desk window for a new one rather than stacking a second copy beside it.
        If fHotFrontDesk IsNot Nothing Then
            fHotFrontDesk.Close()
        End If
        fHotFrontDesk = New FrontDeskForm
        ' MdiParent is assigned before Show, which makes the form a child inside MainForm's client
        ' area rather than a separate top-level window; every handler in this file keeps that
        ' order except the employee list.
        fHotFrontDesk.MdiParent = Me
        fHotFrontDesk.Show()
    End Sub

    ''' <summary>
    ''' Arrivals and departures use the same ArrivalForm type and the same field, told apart only by
    ''' MyPosiljalac.
    ''' </summary>
    Private Sub hotListaDolazaka_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotListaDolazaka.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        If fHotArivals IsNot Nothing Then
            fHotArivals.Close()
        End If
        fHotArivals = New ArrivalForm
        fHotArivals.MdiParent = Me
        ' MyPosiljalac and both dates are set before Show. The form's Load handler runs on the
        ' first Show, so it already sees them.
        fHotArivals.MyPosiljalac = "Arrival"
        ' The from and to dates are both today, so the list opens on a single day. Because Now is
        ' used, the time of day is carried in both values.
        fHotArivals.cboODDatum.EditValue = Now
        fHotArivals.cboDODatum.EditValue = Now
        fHotArivals.Show()
    End Sub

    ''' <summary>
    ''' Shares fHotArivals with the arrivals command. Opening departures closes an open arrivals
    ''' list and the reverse, so only one of the two exists at a time.
    ''' </summary>
    Private Sub hotListaOdlazaka_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotListaOdlazaka.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        If fHotArivals IsNot Nothing Then
            fHotArivals.Close()
        End If
        fHotArivals = New ArrivalForm
        fHotArivals.MdiParent = Me
        ' This string is the only difference from the arrivals handler; every other step,
        ' including the single-day date range, is the same, so a change to one handler's steps has
        ' a matching place in the other.
        fHotArivals.MyPosiljalac = "Departure"
        fHotArivals.cboODDatum.EditValue = Now
        fHotArivals.cboDODatum.EditValue = Now
        fHotArivals.Show()
    End Sub

    ''' <summary>
    ''' fHotCleaning is shared by the housekeeping, maintenance, messages and unconfirmed commands.
    ''' Any of them closes whichever CleaningList is open before showing its own mode.
    ''' </summary>
    Private Sub hotPospremanje_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotPospremanje.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        If fHotCleaning IsNot Nothing Then
            fHotCleaning.Close()
        End If
        fHotCleaning = New CleaningList
        fHotCleaning.MdiParent = Me
        ' This handler and the maintenance, messages and unconfirmed handlers pass the only four
        ' mode strings CleaningList receives here: Cleaning, Maintenance, Poruke and Nepotvrdjeno.
        fHotCleaning.MyPosiljalac = "Cleaning"
        fHotCleaning.Show()
    End Sub

    Private Sub hotMaintenance_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotMaintenance.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        If fHotCleaning IsNot Nothing Then
            fHotCleaning.Close()
        End If
        fHotCleaning = New CleaningList
        fHotCleaning.MdiParent = Me
        ' Apart from this mode string, the steps are the same as in the housekeeping handler, so
        ' choosing maintenance replaces any open housekeeping, messages or unconfirmed list.
        fHotCleaning.MyPosiljalac = "Maintenance"
        fHotCleaning.Show()
    End Sub

    Private Sub hotRates_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotRates.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        ' fHotRates follows the same close-then-recreate pattern, so clicking again gives a fresh
        ' rates window instead of a second one.
        If fHotRates IsNot Nothing Then
            fHotRates.Close()
        End If
        fHotRates = New RatesForm
        ' myPosiljalac is an empty string, as it is for the complex, guest history and safe forms;
        ' it is assigned before MdiParent, and the order does not matter because both happen
        ' before Show.
        fHotRates.myPosiljalac = ""
        fHotRates.MdiParent = Me
        fHotRates.Show()
    End Sub

    Private Sub hotComplex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotComplex.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        If fHotComplex IsNot Nothing Then
            fHotComplex.Close()
        End If
        ' fHotComplex is its own field, so opening or replacing this window leaves the rates,
        ' folio and guest history windows untouched.
        fHotComplex = New ComplexniForm
        fHotComplex.myPosiljalac = ""
        fHotComplex.MdiParent = Me
        fHotComplex.Show()
    End Sub

    Private Sub hotGuestHistory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotGuestHistory.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        If fHotGuestHistory IsNot Nothing Then
            fHotGuestHistory.Close()
        End If
        ' Guest history also gets an empty myPosiljalac, and fHotGuestHistory limits it to one
        ' window, which is replaced on each click.
        fHotGuestHistory = New GuestHistoryForm
        fHotGuestHistory.myPosiljalac = ""
        fHotGuestHistory.MdiParent = Me
        fHotGuestHistory.Show()
    End Sub

    Private Sub hotPovratNaloga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotPovratNaloga.ItemClick
        ' Any value other than 1 takes the offline branch.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The hourglass is set only on the online path, so the offline branch shows its notice
            ' with the cursor unchanged.
            SetHourGlass(True)
            ' Uses the default instance of GKPovratNalogaForm instead of New, so repeated clicks
            ' show the same window while it is open. This command checks only the online state,
            ' not the chosen property.
            GKPovratNalogaForm.MdiParent = Me
            ' Because the default instance is reused, the value 1 stays on that shared object and
            ' is assigned again on every click before Show brings the window up.
            GKPovratNalogaForm.myPosiljalacHotel = 1
            GKPovratNalogaForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub hotExtraPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotExtraPrint.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        ' The property check runs before the online check, so with no property chosen the offline
        ' message is never shown.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' A new ExtraSingle is built on each click and kept in no field, so repeated clicks
            ' open several print windows side by side.
            Dim oExtraSingle As New ExtraSingle
            oExtraSingle.MdiParent = Me
            ' Same form as the cash desk command, differing only in myVrsta: 2 here, 3 there.
            oExtraSingle.myVrsta = 2
            ' myVrsta and myLockedVrsta are both assigned before Show, so the form already holds
            ' them when it loads.
            oExtraSingle.myLockedVrsta = True
            oExtraSingle.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub hotFolio_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotFolio.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        ' FolioForm is single-window through fHotFolio, so the previous folio window is closed
        ' before the new one is made.
        If fHotFolio IsNot Nothing Then
            fHotFolio.Close()
        End If
        fHotFolio = New FolioForm
        fHotFolio.MdiParent = Me
        fHotFolio.Show()
    End Sub

    Private Sub hotPoruke_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotPoruke.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        If fHotCleaning IsNot Nothing Then
            fHotCleaning.Close()
        End If
        fHotCleaning = New CleaningList
        fHotCleaning.MdiParent = Me
        ' Messages mode of the shared CleaningList, which replaces any open housekeeping,
        ' maintenance or unconfirmed list held in fHotCleaning.
        fHotCleaning.MyPosiljalac = "Poruke"
        fHotCleaning.Show()
    End Sub

    Private Sub hotNepotvrdjeno_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotNepotvrdjeno.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        If fHotCleaning IsNot Nothing Then
            fHotCleaning.Close()
        End If
        fHotCleaning = New CleaningList
        fHotCleaning.MdiParent = Me
        ' Unconfirmed mode takes over fHotCleaning in the same way as the other three CleaningList
        ' modes.
        fHotCleaning.MyPosiljalac = "Nepotvrdjeno"
        fHotCleaning.Show()
    End Sub

    Private Sub hotResources_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotResources.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        ' No field keeps this form, so each click opens another resources window and none is
        ' closed first.
        Dim fResForm As New ResourcesForm
        fResForm.MdiParent = Me
        ' The window runs from two days back to twelve days ahead. Opened at 09:00 on the 10th, it
        ' spans 09:00 on the 8th to 09:00 on the 22nd.
        fResForm.MyOdDat = DateAdd(DateInterval.Day, -2, Now)
        fResForm.MyDoDat = DateAdd(DateInterval.Day, 12, Now)
        ' isKol False and myPosiljalac "FrontDesk" are the fixed values this command passes. Both
        ' are set after the date window and before Show.
        fResForm.isKol = False
        fResForm.myPosiljalac = "FrontDesk"
        fResForm.Show()
    End Sub

    Private Sub hotSafe_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotSafe.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        ' SafeForm is kept in no field either, so each click adds another safe window, and it gets
        ' an empty myPosiljalac like the rates form.
        Dim fSafeForm As New SafeForm
        fSafeForm.MdiParent = Me
        fSafeForm.myPosiljalac = ""
        fSafeForm.Show()
    End Sub

    ''' <summary>
    ''' Uses a local ArrivalForm instead of fHotArivals. Each click adds another journal window, and
    ''' it never closes the arrivals or departures list.
    ''' </summary>
    Private Sub hotDnevnik_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotDnevnik.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        SetHourGlass(True)
        Dim fArr As New ArrivalForm
        fArr.MdiParent = Me
        ' Dnevnik is a third ArrivalForm mode beside Arrival and Departure. It gets the same from
        ' and to dates taken from Now.
        fArr.MyPosiljalac = "Dnevnik"
        fArr.cboODDatum.EditValue = Now
        fArr.cboDODatum.EditValue = Now
        fArr.Show()
    End Sub

    ''' <summary>
    ''' Opens with neither a property check nor an online check.
    ''' </summary>
    Private Sub hotExOffice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotExOffice.ItemClick
        ' The hourglass is set without a guard, so it goes on every time this command is clicked.
        SetHourGlass(True)
        Dim fExOffice As New ExOfficeForm
        fExOffice.MdiParent = Me
        fExOffice.Show()
    End Sub

    ''' <summary>
    ''' Needs only the online state; the property choice is not checked.
    ''' </summary>
    Private Sub hotStatistika_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotStatistika.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Each click builds a new HotelStatistikaForm that is held only in a local variable,
            ' so several statistics windows can be open at once.
            Dim hotStat As New HotelStatistikaForm
            hotStat.MdiParent = Me
            hotStat.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Needs only the online state; the property choice is not checked.
    ''' </summary>
    Private Sub HOT_Nacionalost_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles HOT_Nacionalost.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' A new report window is made on each click, with the online check as its only guard.
            Dim hotIzv As New HotelIzvjestajiForm
            hotIzv.MdiParent = Me
            hotIzv.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Both checks apply here: a property must be chosen, then the program must be online.
    ''' </summary>
    Private Sub hotZurnal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotZurnal.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim hotIzv As New HotelZurnalForm
            hotIzv.MdiParent = Me
            hotIzv.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub hotKreiranjeFakture_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotKreiranjeFakture.ItemClick
        ' The guard order matches the journal command: the property is checked first, so the
        ' offline notice appears only after a property has been chosen.
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' HotelFaktureForm is built on each click and held in no field, so no earlier invoice
            ' window is closed.
            Dim hotFakt As New HotelFaktureForm
            hotFakt.MdiParent = Me
            hotFakt.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub hotFakture_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotFakture.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Tests the property's warehouse ID rather than gHotel_ObjekatID, and only after the
            ' online check. NullToPrazno lets a null ID count as empty.
            If NullToPrazno(gHotel_SkladisteID) = "" Then
                SetHotelWarining()
                Exit Sub
            End If
            ' The hourglass goes on only after both the online state and a non-empty warehouse ID
            ' have been confirmed.
            SetHourGlass(True)
            ' Opens the shared invoice form for retail invoices and the retail warehouse kind.
            Dim fFaktureForm As New FaktureForm(VrsteDokumenata.MaloprodajneFakture, VrsteSkladista.MaloprodajnoSkladiste)
            ' Reached only with a non-empty warehouse ID. NullToNula maps null to zero before the
            ' Int32 conversion.
            fFaktureForm.HotelSklad = Convert.ToInt32(NullToNula(gHotel_SkladisteID))
            ' HotelSklad is set after the constructor and before MdiParent and Show. For a
            ' warehouse ID holding 12, the form receives the Int32 value 12.
            fFaktureForm.MdiParent = Me
            fFaktureForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub hotBlagajna_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles hotBlagajna.ItemClick
        If gHotel_ObjekatID = "" Then
            SetHotelWarining()
            Exit Sub
        End If
        ' The guard order is the same as for extra print: the property check, then the online
        ' check.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim oExtraSingle As New ExtraSingle
            oExtraSingle.MdiParent = Me
            oExtraSingle.myVrsta = 3
            oExtraSingle.myLockedVrsta = True
            oExtraSingle.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

#Region "Administracija"

    ''' <summary>
    ''' Opens with neither a property check nor an online check, like the other administration forms
    ''' not wrapped in gOnlineOffLine.
    ''' </summary>
    Private Sub ALObrazac1450_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALObrazac1450.ItemClick
        SetHourGlass(True)
        Dim fOP As New Obrazac1450Form
        fOP.MdiParent = Me
        fOP.Show()
    End Sub

    Private Sub ALCirkularnaPisma_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCirkularnaPisma.ItemClick
        SetHourGlass(True)
        ' From here the administration commands mostly follow one shape: hourglass, a new local
        ' form, MdiParent, then Show, each click adding another window.
        Dim fOP As New CirkularnaPismaForm
        fOP.MdiParent = Me
        fOP.Show()
    End Sub

    Private Sub ALVirmani_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALVirmani.ItemClick
        SetHourGlass(True)
        ' Among the administration commands this is the only single-window one: the previous
        ' payment order form is closed first.
        If fVirmani IsNot Nothing Then
            fVirmani.Close()
        End If
        ' fVirmani now refers to the new window, so the next click closes this one before building
        ' its replacement.
        fVirmani = New VirmaniForm
        fVirmani.MdiParent = Me
        fVirmani.Show()
    End Sub

    Private Sub ALPutniNalozi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALPutniNalozi.ItemClick
        SetHourGlass(True)
        ' The four travel order commands each open a different form class, none of them keeps a
        ' field, and they have no online check.
        Dim fOP As New PutniNaloziForm
        fOP.MdiParent = Me
        fOP.Show()
    End Sub

    Private Sub ALPutniVozila_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALPutniVozila.ItemClick
        SetHourGlass(True)
        Dim fOP As New PutniVozilaForm
        fOP.MdiParent = Me
        fOP.Show()
    End Sub

    Private Sub ALPutniTeretni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALPutniTeretni.ItemClick
        SetHourGlass(True)
        Dim fOP As New PutniVozilaTeretniForm
        fOP.MdiParent = Me
        fOP.Show()
    End Sub

    Private Sub ALPutniIno_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALPutniIno.ItemClick
        SetHourGlass(True)
        Dim fOP As New PutniInoForm
        fOP.MdiParent = Me
        fOP.Show()
    End Sub

    Private Sub ALDocumnetManager_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALDocumnetManager.ItemClick
        SetHourGlass(True)
        ' DocumentManager opens as a child with no checks, and each click adds another instance.
        Dim fDocMan As New DocumentManager
        fDocMan.MdiParent = Me
        fDocMan.Show()
    End Sub

    Private Sub btnPOMFiskalni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPOMFiskalni.ItemClick
        SetHourGlass(True)
        ' Fiscal settings open without the online check, so they can also be reached while
        ' offline.
        Dim fFiskalne As New FiskalnePostavkeForm
        fFiskalne.MdiParent = Me
        fFiskalne.Show()
    End Sub

    Private Sub ALAutoFakture_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALAutoFakture.ItemClick
        ' The auto invoice overview and its scheduler both need only the online state; neither
        ' checks a hotel property.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim oTemp As New AutoFakturePregledForm
            oTemp.MdiParent = Me
            oTemp.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ALAutoTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALAutoTemplate.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim fSchedulerForm As New FaktureSchedule
            fSchedulerForm.MdiParent = Me
            fSchedulerForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALCjeneDobavljaca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCjeneDobavljaca.ItemClick
        SetHourGlass(True)
        ' Supplier prices and auxiliary records open without the online check, unlike the delivery
        ' and split commands that follow.
        Dim fCD As New CjenDobavBeldeliaForm
        fCD.MdiParent = Me
        fCD.Show()
    End Sub

    Private Sub ALEvidencije_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALEvidencije.ItemClick
        SetHourGlass(True)
        Dim fEv As New PomocneEvidencijeForm
        fEv.MdiParent = Me
        fEv.Show()
    End Sub

    Private Sub ALIsporuke_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALIsporuke.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim osql As New MenadzerIsporukaForm
            osql.MdiParent = Me
            osql.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALRascjepi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALRascjepi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' NormativiForm takes its mode as a constructor argument, so the mode is fixed when
            ' the form is built rather than set later as a property.
            Dim osql As New NormativiForm(1)
            osql.MdiParent = Me
            osql.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Wired to ALUgovoriKupci, although the method name differs from that item. Both contract
    ''' commands open UgovoriTenderiForm and differ only in myTip.
    ''' </summary>
    Private Sub ALUgovoriTenderi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALUgovoriKupci.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim osql As New UgovoriTenderiForm
            osql.MdiParent = Me
            osql.myTip = 0 'prodaja
            osql.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALUgovoriDobavljaci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALUgovoriDobavljaci.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim osql As New UgovoriTenderiForm
            osql.MdiParent = Me
            osql.myTip = 1 'kupovina
            osql.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALSQLExportM_Grid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALSQLExportM_Grid.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' The grid, pivot, tree and EDI SQL commands each build their own form class and share
            ' only the online guard.
            Dim osql As New SQLForm
            osql.MdiParent = Me
            osql.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALSQLExportM_Pivot_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALSQLExportM_Pivot.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim osql As New SQLFormPivot
            osql.MdiParent = Me
            osql.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALSQLExportM_Stablo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALSQLExportM_Stablo.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim osql As New SQLFormTreeView
            osql.MdiParent = Me
            osql.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALSQLExportM_EDI_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALSQLExportM_EDI.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim osql As New SQLFormEDI
            osql.MdiParent = Me
            osql.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALCRM_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCRM.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' The CRM main window sets the hourglass first; the CRM commands after it build their
            ' forms without calling SetHourGlass.
            Dim fCRM As New CRMForm
            fCRM.MdiParent = Me
            fCRM.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALCRMBA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCRMBA.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim fCRM As New CRMBAForm
            fCRM.MdiParent = Me
            fCRM.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALCRMArtikal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCRMArtikal.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim fCRMa As New CRMArtikalForm
            fCRMa.MdiParent = Me
            fCRMa.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALCRMPartner_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCRMPartner.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim fCRMp As New CRMPartnerForm
            fCRMp.MdiParent = Me
            fCRMp.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALCRMZurnal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCRMZurnal.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim fZ As New CRMVrstaDokumentaForm
            fZ.MdiParent = Me
            fZ.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALCRMMapa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCRMMapa.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Like every CRM view here, CRMMapa is created anew on each click once online, and
            ' offline it shows the same notice as the others.
            Dim fm As New CRMMapa
            fm.MdiParent = Me
            fm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALCRMRute_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCRMRute.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim fr As New CRMRuteForm
            fr.MdiParent = Me
            fr.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALCRMVitrine_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALCRMVitrine.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim fv As New CRMVitrineForm
            fv.MdiParent = Me
            fv.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnALKnjigaRokova_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnALKnjigaRokova.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' A PracenjeFEFO setting of 3 opens KnjigaRokovaFEFO3; every other value opens the
            ' standard KnjigaRokovaForm.
            If GetFirma.PracenjeFEFO = 3 Then
                ' Each branch sets the hourglass itself after PracenjeFEFO has been read, so it is
                ' on whichever of the two forms opens.
                SetHourGlass(True)
                Dim oKnjigaRokovaFEFO3 As New KnjigaRokovaFEFO3
                oKnjigaRokovaFEFO3.MdiParent = Me
                oKnjigaRokovaFEFO3.Show()
            Else
                SetHourGlass(True)
                Dim oKnjigaRokovaF As New KnjigaRokovaForm
                oKnjigaRokovaF.MdiParent = Me
                oKnjigaRokovaF.Show()
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALOtplatniPlanovi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALOtplatniPlanovi.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' Repayment plans need only the online state and get a new window on each click.
            Dim oOtplatniPlanoviF As New ALOtplatniPlanoviForm
            oOtplatniPlanoviF.MdiParent = Me
            oOtplatniPlanoviF.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALLyoness_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALLyoness.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' This management form also opens only online, as a new MDI child on each click.
            Dim oLyonessForm As New LyonessManagementForm
            oLyonessForm.MdiParent = Me
            oLyonessForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALEvsazaKorisnici_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALEvsazaKorisnici.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            ' The two card commands reuse the local name oKorisniciF but build different form
            ' classes: MALKorisniciKartica here and MALPotrosackeKartice in the next handler.
            Dim oKorisniciF As New MALKorisniciKartica
            oKorisniciF.MdiParent = Me
            oKorisniciF.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub ALEvsazaCard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ALEvsazaCard.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            Dim oKorisniciF As New MALPotrosackeKartice
            oKorisniciF.MdiParent = Me
            oKorisniciF.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub


#End Region

End Class
