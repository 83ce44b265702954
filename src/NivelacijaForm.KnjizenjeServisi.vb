' Drives the actions of a two-grid document form, where GVZag lists header documents and GVSta
' lists the items of the focused header. Printing turns GVSta's sort into SQL ORDER BY text and
' hands it, with the focused header, to a label dialog. Servisi either opens a copy form or asks
' the CloudRM web service to update stock for the focused header, then reloads its items. Knjizi
' collects the selected header IDs and a table of the header rows, then opens a posting dialog
' whose callback, RepopulateNakonKnjizenja, removes posted rows and restores selection and items.
' The remaining methods keep grid layouts and window geometry per user, append picked notes, and
' relabel the code field as a prefix is typed.
Imports System.Data.SqlClient
Imports System.IO
Imports System.ServiceModel
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class NivelacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub PrintajPopratneDokumente(ByVal Vrsta As Int16)
        ' Nothing is printed when printing is disabled or the focused header has no item rows.
        If btnPrint.Enabled = False OrElse Me.GVSta.RowCount = 0 Then
            Exit Sub
        End If

        Dim myFAZID As String = ""

        ' The focused header's ID is read as text here and converted back with CInt when passed to
        ' the dialog as myFAZ.
        myFAZID = Me.GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, Me.colRMZ_ID).ToString

        Dim mySort As String = ""
        Dim SortCol As String = ""
        Dim strSortOrder As String = ""

        ' Each sorted column is handed to KreirajSort in the grid's sort priority order, together
        ' with mySort. For example, ART_NAZIV sorted descending is passed as
        ' "dbo.tblArtikli.ART_NAZIV DESC".
        If Me.GVSta.SortedColumns.Count > 0 Then
            For i As Integer = 0 To Me.GVSta.SortedColumns.Count - 1
                SortCol = Me.GVSta.SortedColumns(i).FieldName
                Dim sortRelation As DevExpress.Data.ColumnSortOrder = Me.GVSta.SortedColumns(i).SortOrder
                strSortOrder = sortRelation.ToString
                ' The enum name is compared as text, so any order other than Ascending, including
                ' None, becomes DESC.
                If strSortOrder = "Ascending" Then
                    strSortOrder = "ASC"
                Else
                    strSortOrder = "DESC"
                End If
                Select Case SortCol
                    ' An empty field name, like any unlisted field under Case Else, falls back to
                    ' RMS_ID ascending. Listed fields map to columns of tblArtikli, tblArtGrupe or
                    ' tblRMSta, and RMS_SIFRA maps to the article's ART_SIFRA.
                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mySort)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & strSortOrder, mySort)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & strSortOrder, mySort)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & strSortOrder, mySort)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & strSortOrder, mySort)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & strSortOrder, mySort)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & strSortOrder, mySort)
                    Case "RMS_ULAZ"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZ " & strSortOrder, mySort)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & strSortOrder, mySort)
                    Case "RMS_FC"
                        KreirajSort("dbo.tblRMSta.RMS_FC " & strSortOrder, mySort)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & strSortOrder, mySort)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & strSortOrder, mySort)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & strSortOrder, mySort)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & strSortOrder, mySort)
                    Case "RMS_POPUSTPOS"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " & strSortOrder, mySort)
                    Case "RMS_POPUSTV"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTV " & strSortOrder, mySort)
                    Case "RMS_ULAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZNV " & strSortOrder, mySort)
                    Case "RMS_ULAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZVPV " & strSortOrder, mySort)
                    Case "RMS_ULAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZMPV " & strSortOrder, mySort)
                    Case "RMS_IZLAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZNV " & strSortOrder, mySort)
                    Case "RMS_IZLAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & strSortOrder, mySort)
                    Case "RMS_IZLAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " & strSortOrder, mySort)
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mySort)
                End Select
            Next
        Else
            ' Without a grid sort, items are ordered by RMS_ID ascending.
            mySort = "dbo.tblRMSta.RMS_ID ASC"
        End If

        ' Only Vrsta 0 opens a dialog; any other value returns after the sort text is built.
        Select Case Vrsta
            Case 0
                Using ctn As New RMLabeleUpitnaForm

                    ctn.mySort = mySort
                    ctn.myTKM = CStr(Me.GVZag.GetFocusedRowCellValue(colRMZ_TKM))
                    ctn.myFAZ = CInt(myFAZID)
                    ctn.myVS = _vrstaSkladista
                    ' The document kind is fixed to MaloprodajneNivelacije here rather than taken
                    ' from _vrstaDokumenta.
                    ctn.myVD = VrsteDokumenata.MaloprodajneNivelacije
                    ctn.mySklad = _Konto
                    ctn.ShowDialog(Me)

                End Using
        End Select

    End Sub


    ''' <summary>
    ''' iNacin 0 opens the copy form for the focused header, and iNacin 1 asks the cloud service to
    ''' update stock; other values do nothing.
    ''' </summary>
    Private Sub Servisi(ByVal iNacin As Int16)

        Select Case iNacin
            Case 0
                ' Copying needs a right at least as high as PravaKorisnika.Novi in that enum's
                ' order.
                If trenutnoPravo < PravaKorisnika.Novi Then
                    WarningMessage(LR(2179, -1))
                    Exit Sub
                End If
                ' With no warehouse selected (_Konto 0) the method returns silently.
                If _Konto = 0 Then Exit Sub
                Dim NFC As New NivelacijaCopyForm
                NFC.MyZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                NFC.MyDatum = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK))
                NFC.MySkladID = _Konto
                NFC.myVS = _vrstaSkladista
                NFC.Owner = Me
                ' The copy form is shown modelessly with this form as owner, so the method returns
                ' at once and the form is not disposed here.
                NFC.Show()
            Case 1
                ' The stock update is offered only for the MaloprodajneNivelacije document kind.
                If _vrstaDokumenta <> VrsteDokumenata.MaloprodajneNivelacije Then
                    MsgBox("Under Construction")
                    Exit Sub
                End If
                SetHourGlass(True)
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    Dim myResult As String = ""
                    Dim USAOJE As Boolean = False
                    ' The client logs in with the auto-login user and password and targets the
                    ' address returned by Get_BL_Service_URI for "CloudRM".
                    Dim cls As New LineWin.CloudRM.CloudRMClient
                    cls.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    cls.ClientCredentials.UserName.Password = gAutoLoginPassword
                    cls.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

                    If (Me.GVZag.RowCount = 0) Or (Me.GVZag.FocusedRowHandle = GridControl.InvalidRowHandle) Or (Me.GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
                        SetHourGlass(False)
                        Exit Sub
                    End If

                    Try
                        ' The service receives the firm GUID and the focused header's ID, date and
                        ' warehouse. A non-empty reply is shown as a warning; an empty reply
                        ' counts as success and the header's items are reloaded.
                        myResult = cls.Nivelacija_UpdateKnjigStanje(gFirmaGUID, CInt(Me.GVZag.GetFocusedRowCellValue(colRMZ_ID)), CDate(Me.GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), CShort(Me.GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)))
                        cls.Close()
                        ' USAOJE becomes True only after Close succeeds, so if the call or Close
                        ' throws, Finally aborts the channel instead.
                        USAOJE = True
                        If Not String.IsNullOrEmpty(myResult) Then
                            WarningMessage(myResult)
                        Else
                            Me.PopulateGridStavke(CInt(Me.GVZag.GetFocusedRowCellValue(colRMZ_ID)))
                        End If
                    Catch ex As Exception
                        ' Errors are reported through GlobalServiceMessage, tagged with this
                        ' method, and are not rethrown; the hourglass is still reset below.
                        GlobalServiceMessage("NivelacijaForm-Servisi", ex.ToString)
                    Finally
                        If USAOJE = False Then cls.Abort()
                    End Try
                Else
                    ' In offline mode the stock update is refused with a warning.
                    WarningMessage(LR(2053, -1))
                End If
                SetHourGlass(False)
        End Select

    End Sub

    Private Sub Knjizi()
        ' Posting needs the online mode and a real focused header row.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746, -1))
            Exit Sub
        End If

        If Me.GVZag.RowCount = 0 OrElse (Me.GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or Me.GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then Exit Sub
        If Me.btnKnjizi.Enabled = False Then Exit Sub
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' When MoguLiDodatiRekord returns 1, a three-part message is shown and the whole
            ' process ends with Application.Exit and End.
            Dim dokument As Integer = MoguLiDodatiRekord()
            If (dokument = 1) Then
                Dim MyDokumenti As String = LR(1010, -1) + vbNewLine
                MyDokumenti = MyDokumenti + LR(1011, -1) + vbNewLine & vbNewLine
                MyDokumenti = MyDokumenti + LR(735, -1)

                WarningMessage(MyDokumenti)

                Application.Exit()
                End
            Else
                Dim myID As List(Of String) = New List(Of String)
                Dim rows() As Integer

                ' intColDat starts at 2013 and ends with the year of the last row visited.
                ' Selecting documents dated 2022 and then 2023 therefore proposes 2023.
                Dim intColDat As Int16 = 2013
                rows = Me.GVZag.GetSelectedRows

                For Each rowhandle As Integer In rows
                    ' A selected group row adds the IDs of all its child rows, read through
                    ' GetChildRowHandle.
                    If Me.GVZag.IsGroupRow(rowhandle) Then
                        For j As Integer = 0 To Me.GVZag.GetChildRowCount(rowhandle) - 1
                            myID.Add(CStr(Me.GVZag.GetRowCellValue(Me.GVZag.GetChildRowHandle(rowhandle, j), Me.colRMZ_ID)))
                            intColDat = CShort(Year(CDate(Me.GVZag.GetRowCellValue(Me.GVZag.GetChildRowHandle(rowhandle, j), Me.colRMZ_DATDOK))))
                        Next
                    Else
                        ' Handles that are neither group rows nor valid data rows are skipped.
                        If Me.GVZag.IsValidRowHandle(rowhandle) Then
                            myID.Add(CStr(Me.GVZag.GetRowCellValue(rowhandle, Me.colRMZ_ID)))
                            intColDat = CShort(Year(CDate(Me.GVZag.GetRowCellValue(rowhandle, Me.colRMZ_DATDOK))))
                        End If
                    End If
                Next

                Using KRF As New KnjizenjeRobnoForm
                    KRF.myPosiljalac = _vrstaDokumenta
                    KRF.mySkladiste = _Konto
                    KRF.PrijedlogGodine = intColDat
                    KRF.nizKnjizi = myID.ToArray
                    ' The table from PripremiDTKnjizenja covers the header rows in the grid, not
                    ' only the selected ones passed in nizKnjizi.
                    KRF.DTKnjizenja = PripremiDTKnjizenja()
                    ' After posting, the dialog calls RepopulateNakonKnjizenja with the posted
                    ' rows so they leave this grid.
                    KRF.SetProknjizenoCallBack = AddressOf RepopulateNakonKnjizenja
                    KRF.ShowDialog(Me)

                End Using

            End If

            ' OsvjeziToDo is started with the delegate's BeginInvoke, so it runs off the UI thread
            ' and Knjizi returns without waiting for it.
            Dim d2 As New ToDoDelegat(AddressOf OsvjeziToDo)
            d2.BeginInvoke(Nothing, Nothing)

        End If
    End Sub

    ''' <summary>
    ''' Partner columns are blank and SKLADISTE2 is 0 for every row. OTACID_BF is a string column,
    ''' so the assigned 0 is stored as "0".
    ''' </summary>
    Private Function PripremiDTKnjizenja() As DataTable
        Dim myDT As New DataTable
        myDT.Columns.Add("ID", GetType(Integer))
        myDT.Columns.Add("DOK", GetType(String))
        myDT.Columns.Add("DATDOK", GetType(DateTime))
        myDT.Columns.Add("PARTNER", GetType(String))
        myDT.Columns.Add("PARTNERNAZIV", GetType(String))
        myDT.Columns.Add("SKLADISTE1", GetType(Int16))
        myDT.Columns.Add("SKLADISTE2", GetType(Int16))
        myDT.Columns.Add("OTACID_BF", GetType(String))

        ' Groups are expanded first; the loop then treats 0 to RowCount-1 as row handles and skips
        ' group rows and invalid handles.
        Me.GVZag.ExpandAllGroups()
        For i As Integer = 0 To Me.GVZag.RowCount - 1
            If Me.GVZag.IsGroupRow(i) OrElse Not Me.GVZag.IsValidRowHandle(i) Then
                Continue For
            End If
            Dim dr As DataRow = myDT.NewRow
            dr.Item("ID") = Me.GVZag.GetRowCellValue(i, Me.colRMZ_ID)
            dr.Item("DOK") = Me.GVZag.GetRowCellValue(i, Me.colRMZ_DOK)
            dr.Item("DATDOK") = Me.GVZag.GetRowCellValue(i, Me.colRMZ_DATDOK)
            dr.Item("PARTNER") = ""
            dr.Item("PARTNERNAZIV") = ""
            dr.Item("SKLADISTE1") = Me.GVZag.GetRowCellValue(i, Me.colRMZ_SKLADISTE)
            dr.Item("SKLADISTE2") = 0
            dr.Item("OTACID_BF") = 0
            myDT.Rows.Add(dr)
        Next
        ' AcceptChanges leaves every row Unchanged before the table is handed to the posting
        ' dialog.
        myDT.AcceptChanges()
        Return myDT
    End Function

    Private Sub RepopulateNakonKnjizenja(ByVal xDT As DataTable)
        ' An empty result leaves the grid and the year combo untouched.
        If xDT.Rows.Count = 0 Then Exit Sub
        Dim i, j, intIndexZag As Integer
        isLoading = True
        PopulateCboGodina()
        For i = 0 To xDT.Rows.Count - 1
            ' The loop runs backwards so that deleting a row does not shift the handles still to
            ' be visited. The ID comparison is between Object values.
            For j = GVZag.RowCount - 1 To 0 Step -1
                If xDT.Rows(i).Item("ID") = Me.GVZag.GetRowCellValue(j, Me.colRMZ_ID) Then
                    ' intIndexZag ends as the lowest deleted handle among the matches of the last
                    ' matching posted row, and stays 0 when nothing matched.
                    intIndexZag = j
                    Me.GVZag.DeleteRow(j)
                End If
            Next
        Next i
        isLoading = False
        ' The table is cleared and disposed here, so the caller must not use it after the callback
        ' returns.
        If xDT IsNot Nothing Then xDT.Clear()
        If xDT IsNot Nothing Then xDT.Dispose()
        Me.GVZag.ClearSelection()
        If Me.GVZag.RowCount > 0 AndAlso Me.GVZag.FocusedRowHandle <> GridControl.InvalidRowHandle Then
            ' Selection is restored from where the deletion happened. If the deleted handle was 5
            ' and focus is now on 3, row 3 is reselected and its items reloaded. If the deleted
            ' handle is below focus, that handle is selected and focused instead.
            If intIndexZag = Me.GVZag.FocusedRowHandle Then
                Me.GVZag.SelectRow(intIndexZag)
                Me.PopulateGridStavke(CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID)))
            ElseIf intIndexZag > Me.GVZag.FocusedRowHandle Then
                Me.GVZag.SelectRow(Me.GVZag.FocusedRowHandle)
                Me.PopulateGridStavke(CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID)))
            Else
                Me.GVZag.SelectRow(intIndexZag)
                Me.GVZag.FocusedRowHandle = intIndexZag
            End If
        Else
            ' An empty header grid also clears the item grid.
            Me.GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub
    Private Sub LoadUserSettings()
        ' Everything depends on the header layout file, so the item layout is restored only when
        ' that file also exists.
        If File.Exists(putDoXMLFaz) = True Then
            Me.GCZag.ForceInitialize()
            Me.GVZag.RestoreLayoutFromXml(putDoXMLFaz)
            ' Geometry is read from UserSettings under keys of the form "UserID|FormName|Setting".
            ' Any failure is swallowed and the designer defaults stay.
            Try
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))
                Me.SCC.SplitterPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition").Value1)
            Catch ex As Exception
            End Try

            If (File.Exists(putDoXMLFas) = True) Then
                Me.GCSta.ForceInitialize()
                Me.GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If
        End If
    End Sub

    Private Sub SaveUserSettings()
        ' Column filters are cleared before saving so they are not stored in either layout file.
        Me.GVZag.ClearColumnsFilter()
        Me.GVSta.ClearColumnsFilter()
        Me.GVZag.SaveLayoutToXml(putDoXMLFaz)
        Me.GVSta.SaveLayoutToXml(putDoXMLFas)

        Dim cls As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        cls.SettingName = "Size"
        cls.Value1 = Me.ClientSize.Width
        cls.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(cls, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        cls = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        cls.SettingName = "Location"
        cls.Value1 = Me.Location.X
        cls.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(cls, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        cls = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        cls.SettingName = "StartUp"
        ' StartUp is stored as 0, which as FormStartPosition is Manual, so the saved Location
        ' takes effect when LoadUserSettings runs.
        cls.Value1 = 0
        cls.Value2 = 0
        GetUser.UserSettings.Save(cls, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

        cls = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        cls.SettingName = "SplitterPosition"
        cls.Value1 = Me.SCC.SplitterPosition
        cls.Value2 = 0
        GetUser.UserSettings.Save(cls, GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition")
    End Sub

    ''' <summary>
    ''' Only the two layout files are removed; the geometry entries in UserSettings remain. The form
    ''' then closes, and the next opening skips restoring because the header file is gone.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXMLFaz) = True Then
            File.Delete(putDoXMLFaz)
        End If
        If File.Exists(putDoXMLFas) = True Then
            File.Delete(putDoXMLFas)
        End If
        Me.Close()
    End Sub

    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        Using frm = New NapomeneForm()
            ' The chosen note comes back through NapomenaCalledBack while the modal dialog is
            ' open.
            frm.SetNapomeneCallBack = AddressOf NapomenaCalledBack
            frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
            frm.ShowDialog(Me)
            frm.Close()
        End Using
    End Sub

    Private Sub NapomenaCalledBack(ByVal Napomena As String)
        ' An empty note box takes the text as is; otherwise the new note is appended on a new
        ' line.
        If Me.txtNapomena.Text = "" Then
            Me.txtNapomena.Text = Napomena
        Else
            Me.txtNapomena.Text = Me.txtNapomena.Text & vbNewLine & Napomena
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles deDatum.GotFocus, txtBroj.GotFocus, txtNapomena.GotFocus, ceNovaCijena.GotFocus, ceStaraCijena.GotFocus
        ' sender is an Object, so SelectAll is resolved late on whichever editor got focus.
        sender.SelectAll()
    End Sub

    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        ' The code text before editing is kept in OLDSifra, with NullToPrazno applied to a null
        ' EditValue.
        OLDSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub
    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged

        ' Only a one-character entry changes the caption: "/", "*" and "-" each get their own text
        ' and any other character gets the default. Longer entries leave the caption as it is.
        ' Clearing the field restores the default caption and empties lbnSifra.
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/"
                    lblSifra.Text = LR(340, -1)
                Case "*"
                    lblSifra.Text = LR(339, -1)
                Case "-"
                    lblSifra.Text = LR(1118, -1)
                Case Else
                    lblSifra.Text = LR(181, -1)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181, -1)
            lbnSifra.Text = String.Empty
        End If
    End Sub

End Class
