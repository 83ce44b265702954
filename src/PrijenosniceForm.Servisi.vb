' Service actions for the transfer-document form, run against the focused row of the header grid
' GVZag. Most actions read that row's document ID, parent ID, source and target warehouse, date
' and delivery method. They look up the target warehouse's type in classSklad.cacheSklad, call one
' classServisiRM routine and then pick an outcome from the message text it leaves. Actions that
' need user input first open a modal dialog and do the real work in a callback, which reads the
' focused row again when the dialog calls back. The dependent-cost grid is filled by a background
' thread when online, or from the cached offline table.
Imports LineWin.LWUtilities
Imports DevExpress.Spreadsheet
Imports DevExpress.Spreadsheet.Functions
Imports DevExpress.Utils

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Callback that receives the items chosen from vehicle history and posts them into the focused
    ''' transfer document through classServisiRM.
    ''' </summary>
    Private Sub Servis_StavkeOdIstorijeCallback(ByVal stavke As DataTable)
        Dim DokumentID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Dim OtacID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
        Dim Sklad1 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Dim Sklad2 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
        Dim DatumLokacijeServisa As Date = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        ' The source warehouse type comes from the form's own _vrstaSkladista field, not from the
        ' row, so only the target warehouse's type is looked up.
        Dim VrstaSkl1 As VrsteSkladista = _vrstaSkladista
        ' Sklad2 must be a primary-key value of cacheSklad: Rows.Find returns Nothing for an
        ' unknown key, and indexing that result throws before the service is called.
        Dim VrstaSkl2 As VrsteSkladista = classSklad.cacheSklad.Rows.Find(Sklad2)("SKL_VRSTA_SKLADISTA")
        Dim VrstaIsporukeID As Short = GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN)

        ' Receives the service's message text, which is read after the call to choose between a
        ' warning, a notepad display or a silent reload.
        Dim MyNapomene As String = ""

        Call SetHourGlass(True)
        Call classServisiRM.Prijenosnice_StavkeOdIstorijeVozila(DokumentID, OtacID, Sklad1, Sklad2, VrstaSkl1, VrstaSkl2, DatumLokacijeServisa, VrstaIsporukeID, stavke, MyNapomene)

        ' Three outcomes are possible. Empty text reloads the items. Text starting "GREŠKA:" only
        ' shows a warning and leaves the items grid as it was. Any other text is shown in the
        ' notepad and the items are reloaded.
        If Not String.IsNullOrEmpty(MyNapomene) Then
            If MyNapomene.StartsWith("GREŠKA:") Then
                Call WarningMessage(MyNapomene)
            Else
                ' Only here and in the work-order callback is the message passed through
                ' ParsirajCloudOdgovor before display; the other services show it raw.
                Call MyNotePad(ParsirajCloudOdgovor(MyNapomene))
                PopulateGridStavke(DokumentID, OtacID)
            End If
        Else
            PopulateGridStavke(DokumentID, OtacID)
        End If
        Call SetHourGlass(False)
    End Sub

    Private Sub Servis_DonosNedostajucihKolicina()
        ' Stops when the focus is on the grid's invalid row handle or its auto-filter row, where
        ' there is no header row to read. Or evaluates both sides, which has no effect here.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim DokumentID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Dim OtacID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
        Dim Sklad1 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Dim Sklad2 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
        Dim DatumLokacijeServisa As Date = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        Dim VrstaSkl1 As VrsteSkladista = _vrstaSkladista
        Dim VrstaSkl2 As VrsteSkladista = classSklad.cacheSklad.Rows.Find(Sklad2)("SKL_VRSTA_SKLADISTA")
        Dim VrstaIsporukeID As Short = GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN)

        Dim MyNapomene As String = ""

        Call SetHourGlass(True)
        ' Unlike the callback-driven services, this one takes no item table and works from the
        ' header context alone.
        Call classServisiRM.PrijenosniceDonosNedostajucih(DokumentID, OtacID, Sklad1, Sklad2, VrstaSkl1, VrstaSkl2, DatumLokacijeServisa, VrstaIsporukeID, MyNapomene)
        If Not String.IsNullOrEmpty(MyNapomene) Then
            If MyNapomene.StartsWith("GREŠKA:") Then
                Call WarningMessage(MyNapomene)
            Else
                Call MyNotePad(MyNapomene)
                PopulateGridStavke(DokumentID, OtacID)
            End If
        Else
            PopulateGridStavke(DokumentID, OtacID)
        End If
        Call SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Only the first parameter is kept, as the stock-on-date value; the other three are ignored.
    ''' </summary>
    Private Sub KalendarCallBack(ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String)
        MyStanjeNaDan = Par1
    End Sub

    Private Sub Servis_PrijenosnicaOdKalkulacije()
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        ' The modal dialog calls Servisi_Pri_od_Kalk_Callback while ShowDialog is still running,
        ' so the transfer is posted before the Using block disposes the form. MyPosiljalac tells
        ' the dialog which mode to use.
        Using showFormResponse As New ResponseForm
            showFormResponse.MyPosiljalac = "Prijenosnice_Kalkulacije"
            showFormResponse.MyPosiljalac2 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
            showFormResponse.PrijenosnicaCallback = AddressOf Servisi_Pri_od_Kalk_Callback
            showFormResponse.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Callback from the calculation picker; the selected calculation items arrive in Stavke and
    ''' are posted with the focused header's context.
    ''' </summary>
    Private Sub Servisi_Pri_od_Kalk_Callback(ByVal Stavke As DataTable)
        Dim DokumentID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Dim OtacID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
        Dim Sklad1 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Dim Sklad2 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
        Dim DatumLokacijeServisa As Date = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        Dim VrstaSkl1 As VrsteSkladista = _vrstaSkladista
        Dim VrstaSkl2 As VrsteSkladista = classSklad.cacheSklad.Rows.Find(Sklad2)("SKL_VRSTA_SKLADISTA")
        Dim VrstaIsporukeID As Short = GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN)


        Dim MyNapomene As String = ""

        Call SetHourGlass(True)
        Call classServisiRM.PrijenosniceOdPostojeceKalkulacije(DokumentID, OtacID, Sklad1, Sklad2, VrstaSkl1, VrstaSkl2, DatumLokacijeServisa, VrstaIsporukeID, 0, Stavke, MyNapomene)


        If Not String.IsNullOrEmpty(MyNapomene) Then
            If MyNapomene.StartsWith("GREŠKA:") Then
                Call WarningMessage(MyNapomene)
            Else
                Call MyNotePad(MyNapomene)
                PopulateGridStavke(DokumentID, OtacID)
            End If
        Else
            PopulateGridStavke(DokumentID, OtacID)
        End If
        Call SetHourGlass(False)
    End Sub

    Private Sub Servis_PraznjenjePolaznogSkladiste()

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        ' Asks for confirmation. The test below lets every answer other than NO go ahead.
        Call ShowYesNo("SERVIS " & btnServisPraznjenjePolaznog.Caption & ".", LR(2154, -1), LR(21, -1), False)

        If gYesNo <> ENUM_YES_NO.NO Then
            Dim DokumentID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
            Dim OtacID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
            Dim Sklad1 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
            Dim Sklad2 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
            Dim DatumLokacijeServisa As Date = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
            Dim VrstaSkl1 As VrsteSkladista = _vrstaSkladista
            Dim VrstaSkl2 As VrsteSkladista = classSklad.cacheSklad.Rows.Find(Sklad2)("SKL_VRSTA_SKLADISTA")
            Dim VrstaIsporukeID As Short = GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN)

            Dim MyNapomene As String = ""

            Call SetHourGlass(True)
            Call classServisiRM.PrijenosnicePraznjenjePolaznogSkladista(DokumentID, OtacID, Sklad1, Sklad2, VrstaSkl1, VrstaSkl2, DatumLokacijeServisa, VrstaIsporukeID, MyNapomene)

            If Not String.IsNullOrEmpty(MyNapomene) Then
                If MyNapomene.StartsWith("GREŠKA:") Then
                    Call WarningMessage(MyNapomene)
                Else
                    Call MyNotePad(MyNapomene)
                    PopulateGridStavke(DokumentID, OtacID)
                End If
            Else
                PopulateGridStavke(DokumentID, OtacID)
            End If
            Call SetHourGlass(False)

        End If
    End Sub

    Private Sub Servis_PrijenosnicaOdInventurnihManjkova()
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Using showFormResponse As New ResponseForm
            showFormResponse.MyPosiljalac = "Prijenosnice_Inventure"
            showFormResponse.MyPosiljalac2 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
            ' This dialog reports through the generic four-string callback rather than the
            ' DataTable one.
            showFormResponse.MyGenericCallBack = AddressOf Servis4Callback
            showFormResponse.ShowDialog(Me)


        End Using
    End Sub

    ''' <summary>
    ''' Only the first string is used, as the inventory ID passed to the shortfall service; the
    ''' other three are ignored.
    ''' </summary>
    Private Sub Servis4Callback(ByVal InvID As String, ByVal drugiString As String, ByVal treciString As String, ByVal CetvrtiString As String)
        Dim DokumentID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Dim OtacID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
        Dim Sklad1 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Dim Sklad2 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
        Dim DatumLokacijeServisa As Date = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        Dim VrstaSkl1 As VrsteSkladista = _vrstaSkladista
        Dim VrstaSkl2 As VrsteSkladista = classSklad.cacheSklad.Rows.Find(Sklad2)("SKL_VRSTA_SKLADISTA")
        Dim VrstaIsporukeID As Short = GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN)

        Dim MyNapomene As String = ""

        Call SetHourGlass(True)
        Call classServisiRM.PrijenosniceOdInventurnihManjkova(DokumentID, OtacID, Sklad1, Sklad2, VrstaSkl1, VrstaSkl2, DatumLokacijeServisa, VrstaIsporukeID, InvID, MyNapomene)

        If Not String.IsNullOrEmpty(MyNapomene) Then
            If MyNapomene.StartsWith("GREŠKA:") Then
                Call WarningMessage(MyNapomene)
            Else
                Call MyNotePad(MyNapomene)
                PopulateGridStavke(DokumentID, OtacID)
            End If
        Else
            PopulateGridStavke(DokumentID, OtacID)
        End If
        Call SetHourGlass(False)
    End Sub

    Private Sub Servis_KreiranjePrijenosniceIzPomocnih()
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        ' Sklad1 is a Short here, so assigning a warehouse number above 32767 raises an
        ' OverflowException.
        Dim Sklad1 As Short = 0
        Dim DokumentID As Integer = 0
        Dim OtacID As Integer = 0
        Dim Sklad2 As Integer = 0

        ' When _Konto is 0, the form is not bound to one warehouse, so the source comes from the
        ' row and DokumentID stays 0. Otherwise _Konto is the source and the focused header's ID
        ' is passed. For example, _Konto = 5 gives Sklad1 = 5 and DokumentID = the row's RMZ_ID.
        If _Konto = 0 Then
            Sklad1 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
            Sklad2 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
        Else
            Sklad1 = _Konto
            Sklad2 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
        End If

        ' With no source warehouse there is nothing to build from, so the dialog is never opened.
        If Sklad1 = 0 Then Exit Sub

        If _Konto <> 0 Then
            DokumentID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Else
            DokumentID = 0
        End If

        ' Reads the same value GetFocusedRowCellValue would, through the explicit focused handle.
        OtacID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_OTAC_ID)

        Using PomDok_Servis As New PomDokServis
            PomDok_Servis.myVD = _vrstaDokumenta
            PomDok_Servis.myVS = _vrstaSkladista
            PomDok_Servis.mySklad = Sklad1
            ' When the dialog finishes, the whole header grid is reloaded asynchronously, because
            ' the dialog may create new documents; the ZagID it reports is not used.
            PomDok_Servis.myCallBack = AddressOf PopulateCallbackPuni
            PomDok_Servis.myZagID = DokumentID
            ' The dialog receives the header grid's current data source alongside the two document
            ' IDs.
            PomDok_Servis.myDT = GCZag.DataSource
            PomDok_Servis.myZagID2 = OtacID
            PomDok_Servis.mySklad2 = Sklad2
            PomDok_Servis.ShowDialog(Me)
        End Using
    End Sub

    Private Sub PopulateCallbackPuni(ByVal ZagID As Integer)
        PopulateGridZagPrekoKlaseAsync()
    End Sub

    Private Sub Servis_Import_Excel()
        ' Same source-warehouse choice as the helper-document service: the row's warehouse when
        ' _Konto is 0, otherwise _Konto. Stored as a Short.
        Dim iKonto As Short = 0

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim DokumentID As Integer = 0
        Dim OtacID As Integer = 0


        If _Konto = 0 Then
            iKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
            Dim iKonto2 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
        Else
            iKonto = _Konto
            Dim iKonto2 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
        End If

        ' Without a warehouse the import dialog is not shown.
        If iKonto = 0 Then Exit Sub
        If _Konto <> 0 Then
            DokumentID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        End If
        OtacID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_OTAC_ID)


        Using importbrojila As New RMUpitnaImportExcel
            importbrojila.mySkladiste = iKonto
            ' The dialog is given the focused header's ID directly, whatever _Konto holds. The
            ' convention text tells the user to put the item code in column A and the quantity in
            ' column B.
            importbrojila.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
            importbrojila.CallBackExcel = AddressOf ExcellCallBack
            importbrojila.myKonvencija = "Kolone: A-Šifra, B-Količina"
            importbrojila.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ExcellCallBack(ByVal ProknjizenoDT As DataTable, ByVal Nacin As String)
    End Sub

    Private Sub ServisRascjepaPoPrijenosniciSpecificnaTezina()
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        Dim msg As String = ""
        ' The user types a specific-weight coefficient; the default is "0".
        msg = InputBox("Unesite koeficijent specifične težine?", "Koeficijent", "0")

        Dim ODokumentKoefDec As Decimal = 0
        ' Non-numeric input, including an empty string from Cancel, leaves the coefficient at 0.
        ' Numeric input goes through FMDec with 4 before use.
        If IsNumeric(msg) Then
            ODokumentKoefDec = FMDec(CDec(msg), 4)
        End If

        ' The same msg variable that held the typed text is passed to Prijenosnice_Rascjep and
        ' read afterwards as its result message.
        classServisiRM.Prijenosnice_Rascjep(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), ODokumentKoefDec, msg)

        ' Non-empty text is shown as a warning. Otherwise a success message is shown, followed by
        ' the focused row's target warehouse value.
        If Not String.IsNullOrEmpty(msg) Then
            Call WarningMessage(msg)
        Else
            Call OKMessage(LR(2565, -1) & " " & GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))
        End If
    End Sub

    Private Sub ServisRascjepaPoPrijenosnici()
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim msg As String = ""

        ' Same split as the specific-weight variant, but with a fixed coefficient of 0D and no
        ' prompt.
        classServisiRM.Prijenosnice_Rascjep(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), 0D, msg)

        If Not String.IsNullOrEmpty(msg) Then
            Call WarningMessage(msg)
        Else
            Call OKMessage(LR(2565, -1) & " " & GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))
        End If
    End Sub

    Private Sub ServisExportDeklaracija(ByVal Kolicinski As Boolean)
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        ' The export is keyed by the parent document ID. It also receives the quantity-only flag,
        ' the form's document kind and the row's TKM value.
        classServisiRM.Servis_ExportDeklaracija(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), Kolicinski, _vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_TKM))
    End Sub

    ''' <summary>
    ''' Distributes dependent costs over the focused document's items, in the mode given by iVrsta.
    ''' It runs only when online, only for rights 3 or 5, and only on a real row whose colX value is
    ''' 0.
    ''' </summary>
    Private Sub ServisZT(ByVal iVrsta As Short)
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            Call WarningMessage(LR(2053, -1))
            Exit Sub
        End If

        If trenutnoPravo <> 3 And trenutnoPravo <> 5 Then
            Call WarningMessage(LR(2169, -1))
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        ' The focused handle is stored in myFazRowIndex before the colX check, so it is updated
        ' even when that check then stops the service.
        myFazRowIndex = GVZag.FocusedRowHandle

        If GVZag.GetFocusedRowCellValue(colX) <> 0 Then
            Call WarningMessage(LR(1060, -1))
            Exit Sub
        End If

        Call SetHourGlass(True)

        ' Dependent costs are attached to the parent document, so the parent ID is sent rather
        ' than the header's own ID.
        Dim zagID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)

        Dim retVal As String = ""
        retVal = classServisiRM.PRI_RasporedZavisnihTroskova(zagID, iVrsta)

        If Not String.IsNullOrEmpty(retVal) Then
            ' This service uses "ERROR:" and "PORUKA:" prefixes instead of "GREŠKA:". Non-empty
            ' text with neither prefix shows nothing and skips the reload.
            If retVal.StartsWith("ERROR:") Then
                Call WarningMessage(retVal)
            ElseIf retVal.StartsWith("PORUKA:") Then
                ' Substring(7) removes the seven-character "PORUKA:" prefix, so "PORUKA:Done"
                ' displays as "Done".
                Call MyNotePad(retVal.Substring(7))
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
            End If
        Else
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
        End If

        Call SetHourGlass(False)
    End Sub

    Private Sub Servis_PrijenosnicaOdRadnihNaloga()
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Using RadniNalogReprogramDialog As New RadniNalogRascjepForm(2)
            ' The work-order picker is given the focused row's target warehouse and 0 as its
            ' second value.
            RadniNalogReprogramDialog.myZag1 = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
            RadniNalogReprogramDialog.myZag2 = 0
            RadniNalogReprogramDialog.SetCallBack = AddressOf ServisOdRadnihNalogaCallback
            RadniNalogReprogramDialog.ShowDialog(Me)

        End Using
    End Sub

    ''' <summary>
    ''' Receives the chosen work orders as one string and passes it unchanged to the service, which
    ''' returns its message instead of filling a variable.
    ''' </summary>
    Private Sub ServisOdRadnihNalogaCallback(ByVal NizRadnnihNaloga As String)
        Dim DokumentID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Dim OtacID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
        Dim Sklad1 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Dim Sklad2 As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
        Dim DatumLokacijeServisa As Date = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        Dim VrstaSkl1 As VrsteSkladista = _vrstaSkladista
        Dim VrstaSkl2 As VrsteSkladista = classSklad.cacheSklad.Rows.Find(Sklad2)("SKL_VRSTA_SKLADISTA")
        Dim VrstaIsporukeID As Short = GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN)


        Call SetHourGlass(True)
        Dim PContrl As String = classServisiRM.PrijenosniceizRadnihNaloga(DokumentID, OtacID, Sklad1, Sklad2, VrstaSkl1, VrstaSkl2, DatumLokacijeServisa, VrstaIsporukeID, NizRadnnihNaloga)
        ' Any returned text is parsed and shown; there is no error branch here, and the items are
        ' reloaded either way.
        If Not String.IsNullOrEmpty(PContrl) Then Call MyNotePad(ParsirajCloudOdgovor(PContrl))
        ' The focus is checked again because the callback runs after the dialog, and the reload
        ' needs a real header row.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Call SetHourGlass(False)
        Else
            PopulateGridStavke(DokumentID, OtacID)
        End If
        Call SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Loads the dependent costs for one parent document. Online, a classRMZag bound to this form
    ''' runs PopulateZavisneTroskoveKalk_Pri on a background thread. Offline, the cached table is
    ''' filtered in place.
    ''' </summary>
    Private Sub PopulateGridZavisnihAsync(ByVal zaOtacID As Integer)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myKontrol As New classRMZag(Me, "Zavisni", Me.Name)
            ' zavisniThread is replaced on each call; an earlier thread is not stopped or joined
            ' here.
            zavisniThread = New System.Threading.Thread(Sub() myKontrol.PopulateZavisneTroskoveKalk_Pri(zaOtacID))

            ' As a background thread it does not keep the process alive when the application
            ' exits.
            zavisniThread.IsBackground = True
            zavisniThread.Name = "InfoArtikla"
            zavisniThread.Start()
        Else
            Dim dvZavisni As New DataView(classRMOffLine.cachoRM.Tables("tblRMZavisni"))
            ' For example, zaOtacID = 1234 gives the filter "ZAG_ID=1234" on the offline table
            ' tblRMZavisni.
            dvZavisni.RowFilter = "ZAG_ID=" & CStr(zaOtacID)
            GCZavTroskovi.DataSource = dvZavisni
        End If

    End Sub

    ''' <summary>
    ''' Receives the loaded dependent-cost table, or an error message, and binds the grid.
    ''' </summary>
    Friend Sub PopulateGridZavisnihCallback(ByVal xDT As DataTable, ByVal msg As String)
        ' The grid is cleared first, so after an error it shows no stale rows from the previous
        ' document.
        GCZavTroskovi.DataSource = Nothing

        If Not String.IsNullOrEmpty(msg) Then
            Call WarningMessage(msg)
        Else
            ' Making KZ_ID the primary key throws if the returned table has duplicate or null
            ' KZ_ID values, so the grid is bound only to tables with unique keys.
            xDT.PrimaryKey = {xDT.Columns.Item("KZ_ID")}

            GCZavTroskovi.DataSource = xDT
        End If
    End Sub

End Class
