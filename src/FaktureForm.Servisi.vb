' Runs one of many invoice-list actions chosen by the numeric code iNacin, working from the
' focused row of the header grid GVZag and, for some codes, the focused row of the item grid
' GVSta. Most branches first settle on a warehouse: the form-level _Konto when it is nonzero,
' otherwise the focused header row's warehouse column, and they stop when that gives 0. Dialog
' branches give FaktureServisiForm or PomDokServis the document type, the warehouse type and a
' callback (PopulateCallBack, PopulateCallbackPuni or PopulateCallBackPuniSTA) before opening them
' modally, and the myPosiljalac text is what tells the FaktureServisiForm calls apart.
' Serial-number branches open a non-modal EvidencijaSerBrForm under this form's MDI parent. Export
' branches write the bytes from an ExportFakture variant to an XML file the user picks, and codes
' 5, 6, 7 and any unlisted code do nothing.
#Region "Imports"
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports System.Resources
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Customization
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Data.SqlClient
#End Region

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' iNacin selects the branch; strResponse holds text returned by the classServisiRM calls in
    ''' codes 9 and 24, where a nonempty result is shown to the user instead of being treated as
    ''' success.
    ''' </summary>
    Private Sub Servisi(ByVal iNacin As Short)
        Dim strResponse As String = String.Empty
        Select Case iNacin
            Case 0
                Dim i16 As Short = 0
                ' A nonzero _Konto takes precedence over the focused row; for example, _Konto = 0
                ' with the focused row's warehouse 5 gives i16 = 5, while _Konto = 3 gives 3
                ' whatever row is focused.
                If _Konto = 0 Then
                    ' The cell value is an Object converted implicitly to Short, and a Nothing
                    ' value converts to 0, which the next check then rejects.
                    i16 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    i16 = _Konto
                End If
                ' A zero warehouse ends the action without any message.
                If i16 = 0 Then Exit Sub
                ' trenutnoPravo is read right after PostaviPravo runs for the resolved warehouse,
                ' so the two calls must stay in this order; any level below 2 (0 or 1) shows
                ' warning 2179 and stops.
                PostaviPravo(i16)
                If trenutnoPravo < 2 Then
                    WarningMessage(LR(2179, -1))
                    Exit Sub
                End If
                ' Using disposes the dialog once ShowDialog returns, so the dialog can report back
                ' to this form only through the callback assigned before the call.
                Using FS As New FaktureServisiForm
                    FS.myVrstaDokumenta = vrstaDokumenta
                    FS.myVrstaSkladista = VrstaSkladista
                    FS.mySkladiste = i16
                    FS.isFU = False
                    ' Apart from myObrJed, which only this branch sets, this text is the only
                    ' value that tells this call apart from the FaktureServisiForm calls in codes
                    ' 3, 8 and 22.
                    FS.myPosiljalac = "Fakture"
                    FS.SetPopulateRMCallBack = AddressOf PopulateCallBack

                    ' The invalid handle and the auto-filter row both mean that no data row is
                    ' focused, so no ID and an empty unit are sent.
                    If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
                        FS.myID = 0
                        FS.myObrJed = ""
                    Else
                        FS.myObrJed = GVZag.GetFocusedRowCellValue(colRMZ_OBRJED)
                        ' Only VeleprodajniPredracuni, ProizvodniPredracuni and
                        ' MaloprodajniPredracuni pass the focused header's ID; for example, a
                        ' focused row with ID 42 gives myID = 42 for those three types and 0 for
                        ' any other type.
                        If vrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Or vrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Then
                            FS.myID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                        Else
                            FS.myID = 0
                        End If

                    End If

                    ' Modal with this form as owner, so the Select continues only after the dialog
                    ' closes.
                    FS.ShowDialog(Me)

                End Using
            Case 1
                ' Code 1 passes all its work to KreirajKopijuDokumenta with the flag False.
                KreirajKopijuDokumenta(False)
            Case 2
                ' The serial-number branches 2 and 10 to 14 return silently when not online, while
                ' 23 and 31 first call OpcijaNijeDostupnaUOffLine.
                If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
                SetHourGlass(True)
                ' Opened with Show rather than ShowDialog and not disposed here, so it stays open
                ' as a child of this form's MDI parent after this method returns.
                Dim EvSerBr As New EvidencijaSerBrForm
                With EvSerBr
                    .MdiParent = Me.MdiParent
                    ' The serial-number codes pair myTIP with an item ID: code 2 gives 0 with -1,
                    ' code 10 gives 1 with -1, code 13 gives 2 with -1 and code 31 gives 3 with
                    ' -1, while codes 11, 12, 14 and 23 give 0, 1, 2 and 3 with the focused GVSta
                    ' item ID.
                    .myTIP = 0
                    .myStaID = -1
                    .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    .myVD = vrstaDokumenta
                    .Show()
                End With
            Case 3
                Dim i16 As Short = 0
                If _Konto = 0 Then
                    i16 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    i16 = _Konto
                End If
                If i16 = 0 Then Exit Sub
                PostaviPravo(i16)
                If trenutnoPravo < 2 Then
                    WarningMessage(LR(2179, -1))
                    Exit Sub
                End If
                Using FS As New FaktureServisiForm
                    FS.myVrstaDokumenta = vrstaDokumenta
                    FS.myVrstaSkladista = VrstaSkladista
                    FS.mySkladiste = i16
                    FS.isFU = False
                    ' This branch matches code 0 except for this text and for leaving myObrJed
                    ' unset.
                    FS.myPosiljalac = "PromjenaPartnera"
                    FS.SetPopulateRMCallBack = AddressOf PopulateCallBack
                    If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
                        FS.myID = 0
                    Else
                        If vrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Or vrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Then
                            FS.myID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                        Else
                            FS.myID = 0
                        End If

                    End If

                    FS.ShowDialog(Me)
                End Using
            Case 4
                OKMessage(LR(1159, -1))
            Case 8
                Dim i16 As Short = 0
                If _Konto = 0 Then
                    i16 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    i16 = _Konto
                End If
                If i16 = 0 Then Exit Sub
                PostaviPravo(i16)
                If trenutnoPravo < 2 Then
                    WarningMessage(LR(2179, -1))
                    Exit Sub
                End If
                Using FS As New FaktureServisiForm
                    FS.myVrstaDokumenta = vrstaDokumenta
                    FS.myVrstaSkladista = VrstaSkladista
                    FS.mySkladiste = i16
                    FS.isFU = False
                    ' Here the callback is assigned after myID; only its assignment before
                    ' ShowDialog matters.
                    FS.myPosiljalac = "FakturaServisni"
                    If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
                        FS.myID = 0
                    Else
                        If vrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Or vrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Then
                            FS.myID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                        Else
                            FS.myID = 0
                        End If

                    End If
                    FS.SetPopulateRMCallBack = AddressOf PopulateCallBack
                    FS.ShowDialog(Me)
                End Using
            Case 9
                SetHourGlass(True)
                ' This branch checks only the invalid handle and not the auto-filter row before
                ' reading the row ID.
                If GVZag.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                    ' An empty or Nothing response counts as success and reloads the item grid for
                    ' the same header ID; any other text is shown as a warning and the grid is
                    ' left as it was.
                    strResponse = classServisiRM.OsvjeziNCizCjenovnika(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                    If Not String.IsNullOrEmpty(strResponse) Then
                        WarningMessage(strResponse)
                    Else
                        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                    End If
                End If
                ' The hourglass is cleared on both the success and the warning path.
                SetHourGlass(False)
            Case 10
                If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
                SetHourGlass(True)
                Dim EvSerBr As New EvidencijaSerBrForm
                With EvSerBr
                    .MdiParent = Me.MdiParent
                    .myTIP = 1
                    .myStaID = -1
                    .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    .myVD = vrstaDokumenta
                    .Show()
                End With
            Case 11
                If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
                SetHourGlass(True)
                Dim EvSerBr As New EvidencijaSerBrForm
                With EvSerBr
                    .MdiParent = Me.MdiParent
                    .myTIP = 0
                    .myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID)
                    .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    .myVD = vrstaDokumenta
                    .Show()
                End With
            Case 12
                If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
                SetHourGlass(True)
                Dim EvSerBr As New EvidencijaSerBrForm
                With EvSerBr
                    .MdiParent = Me.MdiParent
                    .myTIP = 1
                    .myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID)
                    .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    .myVD = vrstaDokumenta
                    .Show()
                End With
            Case 13
                If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
                SetHourGlass(True)
                Dim EvSerBr As New EvidencijaSerBrForm
                With EvSerBr
                    .MdiParent = Me.MdiParent
                    .myTIP = 2
                    .myStaID = -1
                    .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    .myVD = vrstaDokumenta
                    .Show()
                End With
            Case 14
                If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
                SetHourGlass(True)
                Dim EvSerBr As New EvidencijaSerBrForm
                With EvSerBr
                    .MdiParent = Me.MdiParent
                    .myTIP = 2
                    .myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID)
                    .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    .myVD = vrstaDokumenta
                    .Show()
                End With
            Case 15
                ' The default answer is "1". Cancel in InputBox returns an empty string, and the
                ' export is then skipped.
                Dim inputBrojTKM As String = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI", "1")
                If inputBrojTKM = "" Then Exit Sub
                ' The second argument is False here; code 16 makes the same call with True.
                Call classServisiRM.Servis_ExportDeklaracija(GVZag.GetFocusedRowCellValue(colRMZ_ID), False, vrstaDokumenta, inputBrojTKM)
            Case 16
                Dim inputBrojTKM As String = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI", "1")
                If inputBrojTKM = "" Then Exit Sub
                Call classServisiRM.Servis_ExportDeklaracija(GVZag.GetFocusedRowCellValue(colRMZ_ID), True, vrstaDokumenta, inputBrojTKM)
            Case 17
                Dim i16 As Short = 0
                If _Konto = 0 Then
                    i16 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    i16 = _Konto
                End If
                If i16 = 0 Then Exit Sub
                PostaviPravo(i16)
                If trenutnoPravo < 2 Then
                    WarningMessage(LR(2179, -1))
                    Exit Sub
                End If
                Using FS As New FaktureServisiForm
                    FS.myVrstaDokumenta = vrstaDokumenta
                    FS.myVrstaSkladista = VrstaSkladista
                    FS.mySkladiste = i16
                    FS.isFU = False
                    FS.myPosiljalac = "FakturaRN"
                    FS.SetPopulateRMCallBack = AddressOf PopulateCallBack
                    ' FakturaRN always starts with myID 0, whatever row is focused or whatever the
                    ' document type.
                    FS.myID = 0
                    FS.ShowDialog(Me)
                End Using
            Case 18
                If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
                ' A "/" in the document number is replaced because it cannot appear in a file
                ' name; for example, document "15/7" suggests "Faktura_15_7.xml".
                SFD.FileName = "Faktura_" & GVZag.GetFocusedRowCellValue(colRMZ_DOK).ToString.Replace("/", "_") & ".xml"
                SFD.FilterIndex = 0
                SFD.DefaultExt = "xml"
                SFD.Filter = "XML Files (*.xml)|*.xml"
                ' Cancelling the save dialog leaves without writing anything.
                If SFD.ShowDialog <> DialogResult.OK Then Exit Sub
                ' WriteAllBytes replaces any existing file at the chosen path.
                IO.File.WriteAllBytes(SFD.FileName, ExportFakture(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
                OKMessage("Gotovo!")

            Case 19
                Dim i16 As Short = 0
                If _Konto = 0 Then
                    i16 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    i16 = _Konto
                End If
                If i16 = 0 Then Exit Sub
                PostaviPravo(i16)
                If trenutnoPravo < 2 Then
                    WarningMessage(LR(2179, -1))
                    Exit Sub
                End If
                Using FS As New FaktureServisiForm
                    FS.myVrstaDokumenta = vrstaDokumenta
                    FS.myVrstaSkladista = VrstaSkladista
                    FS.mySkladiste = i16
                    FS.isFU = False
                    FS.myPosiljalac = "ViseFaktura"
                    ' ViseFaktura uses PopulateCallbackPuni rather than the PopulateCallBack used
                    ' by the single-invoice branches.
                    FS.SetPopulateRMCallBack = AddressOf PopulateCallbackPuni
                    FS.myID = 0
                    FS.ShowDialog(Me)
                End Using
            Case 20
                Dim iSklad As Short = 0
                Dim lZelja As Integer = 0
                If _Konto = 0 Then
                    iSklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    iSklad = _Konto
                End If
                If iSklad = 0 Then Exit Sub

                ' The focused header ID is passed only when _Konto is set; for example, _Konto = 3
                ' with focused row ID 42 gives lZelja = 42, and _Konto = 0 gives 0.
                If _Konto <> 0 Then
                    lZelja = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                Else
                    lZelja = 0
                End If

                Using fZelja As New PomDokServis
                    fZelja.myVD = vrstaDokumenta
                    fZelja.myVS = VrstaSkladista
                    fZelja.mySklad = iSklad
                    fZelja.myCallBack = AddressOf PopulateCallbackPuni
                    fZelja.myZagID = lZelja
                    ' The grid's own DataSource object is handed over, not a copy made here.
                    fZelja.myDT = GCZag.DataSource
                    ' Codes 20 and 21 differ only in this flag, True here and False in code 21.
                    fZelja.myIsNew = True
                    fZelja.ShowDialog(Me)
                End Using
            Case 21
                Dim iSklad As Short = 0
                Dim lZelja As Integer = 0
                If _Konto = 0 Then
                    iSklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    iSklad = _Konto
                End If
                If iSklad = 0 Then Exit Sub
                If _Konto <> 0 Then
                    lZelja = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                Else
                    lZelja = 0
                End If
                Using fZelja As New PomDokServis
                    fZelja.myVD = vrstaDokumenta
                    fZelja.myVS = VrstaSkladista
                    fZelja.mySklad = iSklad
                    fZelja.myCallBack = AddressOf PopulateCallbackPuni
                    fZelja.myZagID = lZelja
                    fZelja.myDT = GCZag.DataSource
                    ' The same setup as code 20 but with myIsNew False.
                    fZelja.myIsNew = False
                    fZelja.ShowDialog(Me)
                End Using

            Case 22
                Dim i16 As Short = 0
                If _Konto = 0 Then
                    i16 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    i16 = _Konto
                End If
                If i16 = 0 Then Exit Sub
                PostaviPravo(i16)
                If trenutnoPravo < 2 Then
                    WarningMessage(LR(2179, -1))
                    Exit Sub
                End If
                Using FS As New FaktureServisiForm
                    FS.myVrstaDokumenta = vrstaDokumenta
                    FS.myVrstaSkladista = VrstaSkladista
                    FS.mySkladiste = i16
                    FS.isFU = False
                    ' This branch follows code 8 exactly except for this text.
                    FS.myPosiljalac = "FakturaVozila"
                    If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
                        FS.myID = 0
                    Else
                        If vrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Or vrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Then
                            FS.myID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                        Else
                            FS.myID = 0
                        End If

                    End If
                    FS.SetPopulateRMCallBack = AddressOf PopulateCallBack
                    FS.ShowDialog(Me)
                End Using
            Case 23
                ' Codes 23 and 31 tell the user the option is unavailable offline instead of
                ' returning silently.
                If gOnlineOffLine <> OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If
                SetHourGlass(True)
                Dim EvSerBr As New EvidencijaSerBrForm
                With EvSerBr
                    .MdiParent = Me.MdiParent
                    .myTIP = 3
                    .myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID)
                    .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    .myVD = vrstaDokumenta
                    .Show()
                End With
            Case 24
                If gOnlineOffLine <> OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If
                ' ShowYesNo stores the answer in gYesNo, which is read on the next line; only NO
                ' cancels, and any other value goes on.
                ShowYesNo(LR(3066, -1), LR(1811, -1), LR(21, -1), False)
                If gYesNo = ENUM_YES_NO.NO Then Exit Sub
                strResponse = classServisiRM.Fakture_DodavanjeRokovaFEFO(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                ' IsNullOrWhiteSpace is used here, so a response made only of spaces counts as
                ' success; other text goes through ParsirajCloudOdgovor and is shown in MyNotePad.
                If Not String.IsNullOrWhiteSpace(strResponse) Then
                    Call MyNotePad(ParsirajCloudOdgovor(strResponse))
                Else
                    MsgBox("Gotovo!")
                End If
            Case 25
                ' A focused data row is required even though ImportFaktura receives only the
                ' chosen file name.
                If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
                OFD.Multiselect = False
                OFD.Title = "Import"
                OFD.FilterIndex = 0
                OFD.DefaultExt = "xml"
                OFD.Filter = "XML Files (*.xml)|*.xml"
                If OFD.ShowDialog <> DialogResult.OK Then Exit Sub
                ImportFaktura(OFD.FileName)
            Case 26
                Dim i16 As Short = 0
                If _Konto = 0 Then
                    i16 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    i16 = _Konto
                End If
                If i16 = 0 Then Exit Sub
                PostaviPravo(i16)
                If trenutnoPravo < 2 Then
                    WarningMessage(LR(2179, -1))
                    Exit Sub
                End If
                Using FS As New FaktureServisiForm
                    FS.myVrstaDokumenta = vrstaDokumenta
                    FS.myVrstaSkladista = VrstaSkladista
                    FS.mySkladiste = i16
                    FS.isFU = False
                    FS.myPosiljalac = "FakturaPrijenosnice"
                    ' Unlike codes 0, 3, 8 and 22, this branch passes the focused header ID for
                    ' every document type.
                    If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
                        FS.myID = 0
                    Else
                        FS.myID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                    End If
                    ' myKupac and myDatDok are read from FocusedRowHandle without the row check
                    ' above, so they are read even when no data row is focused.
                    FS.myKupac = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_PARTNER)
                    FS.myDatDok = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOK)
                    ' This branch refreshes through PopulateCallBackPuniSTA, the only use of that
                    ' callback here.
                    FS.SetPopulateRMCallBack = AddressOf PopulateCallBackPuniSTA
                    FS.ShowDialog(Me)
                End Using
            Case 27
                Dim i16 As Short = 0
                If _Konto = 0 Then
                    i16 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                Else
                    i16 = _Konto
                End If
                If i16 = 0 Then Exit Sub
                PostaviPravo(i16)
                If trenutnoPravo < 2 Then
                    WarningMessage(LR(2179, -1))
                    Exit Sub
                End If
                ' The row check comes after the permission check, so a missing focused row is
                ' caught only once a warehouse has been resolved and the permission level has been
                ' accepted.
                If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
                Using RF As New ResponseForm
                    RF.MyPosiljalac = "Fakture_Kalkulacije"
                    ' MyPosiljalac2 takes the focused row's warehouse rather than i16, so the two
                    ' differ when _Konto is set.
                    RF.MyPosiljalac2 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    RF.PrijenosnicaCallback = AddressOf Servisi_Fakt_od_Kalk_Callback
                    RF.ShowDialog(Me)
                End Using

            Case 28

                ' Code 28 calls Union_FEFO with no online, row or permission checks here.
                Union_FEFO()

            Case 29
                ' When myPRIKAZ is 1, the bulk delete is blocked before any prompt appears.
                If myPRIKAZ = 1 Then Exit Sub
                If gOnlineOffLine <> OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If
                ShowYesNo(LR(159, -1), LR(3210, -1), LR(21, -1), False)
                If gYesNo = ENUM_YES_NO.NO Then Exit Sub
                SetHourGlass(True)
                Dim tmpStr As String = ""
                ' DataRowCount counts the data rows the view currently holds, so the header IDs
                ' gathered are those of the rows listed; for example, IDs 7, 9 and 12 give
                ' "7,9,12".
                For i As Integer = 0 To GVZag.DataRowCount - 1
                    If i = 0 Then
                        ' With no data rows, the loop does not run, and DeleteFaktVise receives an
                        ' empty string.
                        tmpStr = GVZag.GetRowCellValue(i, colRMZ_ID)
                    Else
                        tmpStr = tmpStr + "," & GVZag.GetRowCellValue(i, colRMZ_ID)
                    End If
                Next
                Call classRMZag.DeleteFaktVise(tmpStr, True)
                ' The header grid is reloaded after the delete so that removed documents leave the
                ' list.
                PopulateGridZagPrekoKlase()
                SetHourGlass(False)
            Case 30
                If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
                SFD.FileName = "StavkeFakture_" & GVZag.GetFocusedRowCellValue(colRMZ_DOK).ToString.Replace("/", "_") & ".xml"
                SFD.FilterIndex = 0
                SFD.DefaultExt = "xml"
                SFD.Filter = "XML Files (*.xml)|*.xml"
                If SFD.ShowDialog <> DialogResult.OK Then Exit Sub
                ' ExportFakture2 takes no ID, so in this branch the focused row supplies only the
                ' suggested file name.
                IO.File.WriteAllBytes(SFD.FileName, ExportFakture2())
                OKMessage("Gotovo!")
            Case 31
                If gOnlineOffLine <> OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If
                SetHourGlass(True)
                Dim EvSerBr As New EvidencijaSerBrForm
                With EvSerBr
                    .MdiParent = Me.MdiParent
                    .myTIP = 3
                    .myStaID = -1
                    .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    .myVD = vrstaDokumenta
                    .Show()
                End With
            Case 32
                If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
                SFD.FileName = "Faktura_" & GVZag.GetFocusedRowCellValue(colRMZ_DOK).ToString.Replace("/", "_") & ".xml"
                SFD.FilterIndex = 0
                SFD.DefaultExt = "xml"
                SFD.Filter = "XML Files (*.xml)|*.xml"
                If SFD.ShowDialog <> DialogResult.OK Then Exit Sub
                ' The file name and dialog match code 18; only the export function differs.
                IO.File.WriteAllBytes(SFD.FileName, ExportFaktureCloudImportColumns(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
                OKMessage("Gotovo!")
            Case 101
                Dim inputBrojTKM As String = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI", "1")
                If inputBrojTKM = "" Then Exit Sub
                ' The CSV variants 101 and 102 differ only in the second argument, and both pass
                ' False as the last one.
                Call classServisiRM.Servis_ExportDeklaracijaCSV(GVZag.GetFocusedRowCellValue(colRMZ_ID), False, vrstaDokumenta, inputBrojTKM, False)
            Case 102
                Dim inputBrojTKM As String = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI", "1")
                If inputBrojTKM = "" Then Exit Sub
                Call classServisiRM.Servis_ExportDeklaracijaCSV(GVZag.GetFocusedRowCellValue(colRMZ_ID), True, vrstaDokumenta, inputBrojTKM, False)
            ' Codes 5, 6 and 7 are matched on purpose so that they do nothing.
            Case 5, 6, 7
        End Select
    End Sub
End Class
