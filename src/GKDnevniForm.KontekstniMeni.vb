' Handles the context-menu commands of the GKDnevniForm grid, plus the callbacks that child forms
' and save routines use to update it. Document commands attach, open or remove a file reference
' stored in GKM_DDC of the focused row, and keep DOCFLAG set from that file's extension. Other
' commands swap the GKM_DUGUJE and GKM_POTRAZUJE amounts through the CloudGK service, build VI_
' rows for classVirmani from selected rows, or open GKSingleForm and PromjenaOpisaUpitna, which
' report back through delegates. Saving a line runs on a background thread when online, or writes
' to the cachoGKMaster cache when offline.
Imports LineWin
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Imports System.IO
Imports System.Threading

Imports LineWin.CloudGK
Imports System.Linq

Partial Public Class GKDnevniForm
    Inherits DevExpress.XtraEditors.XtraForm




    ''' <summary>
    ''' Attaches a document to the focused line through classDocumentManager.Browse, using a
    ''' description built from the line's document, document date and description fields. Nothing
    ''' changes when GKM_ID is 0.
    ''' </summary>
    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        Dim myview As ColumnView = GCC.FocusedView
        Dim myGKM_ID As Integer = myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_ID)
        Dim myDoc As String = "D: " & myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_DOK) & " " & myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_DATDOK) & " " & myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_OPIS)
        Dim res As String = String.Empty


        If myGKM_ID <> 0 Then

            res = classDocumentManager.Browse(1, myGKM_ID, myDoc)

            ' An empty result or one starting with "ERROR:" means nothing was attached, so the row
            ' keeps its current DOCFLAG and GKM_DDC.
            If Not String.IsNullOrWhiteSpace(res) AndAlso Not res.StartsWith("ERROR:") Then
                ' Browse returns '|'-separated parts, and only the first is used. For example,
                ' "dir/file.xlsx|x" gives the path "dir/file.xlsx" and extension ".xlsx", so
                ' DOCFLAG becomes 2.
                Dim mypath() As String = res.Split("|")
                Dim myext As String = Path.GetExtension(mypath(0).ToString)

                ' The DOCFLAG value is chosen from the extension. The match ignores case, so
                ' for example ".PDF" gets flag 4.
                Select Case LCase(myext)
                    Case ".doc", ".docx"
                        myview.SetFocusedRowCellValue(col_DOCFLAG, 6)
                    Case ".xls", ".xlsx"
                        myview.SetFocusedRowCellValue(col_DOCFLAG, 2)
                    Case ".pdf"
                        myview.SetFocusedRowCellValue(col_DOCFLAG, 4)
                    Case ".jpg", ".png"
                        myview.SetFocusedRowCellValue(col_DOCFLAG, 3)
                    Case ".zip", ".rar"
                        myview.SetFocusedRowCellValue(col_DOCFLAG, 7)
                    Case Else
                        myview.SetFocusedRowCellValue(col_DOCFLAG, 5)
                End Select

                ' The stored path is what cm_Opening checks to decide which menu items are
                ' enabled, and what cm_view and cm_brisi later read.
                myview.SetFocusedRowCellValue(colGKM_DDC, mypath(0).ToString)
            End If


        End If
    End Sub

    ''' <summary>
    ''' Opens DocManUploadTempForm modally for the focused line instead of the Browse dialog. The
    ''' grid is updated only if the form invokes UploadIztempCallback.
    ''' </summary>
    Private Sub cm_new_temp_Click(sender As Object, e As EventArgs) Handles cm_new_temp.Click

        Dim myview As ColumnView = GCC.FocusedView
        Dim myGKM_ID As Integer = myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_ID)
        Dim myOpis As String = "D: " & myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_DOK) & " " & myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_DATDOK) & " " & myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_OPIS)
        Dim res As String = String.Empty


        If myGKM_ID <> 0 Then
            SetHourGlass(True)
            ' Using disposes the form once ShowDialog returns. DocID lets the callback find the
            ' row again by GKM_ID.
            Using myDoc As New DocManUploadTempForm
            myDoc.NoviOpis = myOpis
            myDoc.Vrsta = 1
            myDoc.DocID = myGKM_ID
            myDoc.SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
            myDoc.ShowDialog()
            End Using


        End If
    End Sub

    ''' <summary>
    ''' Receives the GKM_ID as text and the new document path. It applies the same
    ''' extension-to-DOCFLAG mapping as cm_new_Click, so both lists must be changed together.
    ''' </summary>
    Friend Sub UploadIztempCallback(ByVal zaID As String, ByVal NoviDoc As String)

        ' The row is looked up in GView rather than the focused view. CInt throws if zaID is not
        ' numeric, and a row that is not found gives a negative handle, which skips the update.
        Dim myrowhandle As Integer = GView.LocateByValue(0, colGKM_ID, CInt(zaID))
        Dim myext As String = Path.GetExtension(NoviDoc)
        If myrowhandle >= 0 Then


            Select Case LCase(myext)
                Case ".doc", ".docx"
                    GView.SetRowCellValue(myrowhandle, col_DOCFLAG, 6)
                Case ".xls", ".xlsx"
                    GView.SetRowCellValue(myrowhandle, col_DOCFLAG, 2)
                Case ".pdf"
                    GView.SetRowCellValue(myrowhandle, col_DOCFLAG, 4)
                Case ".jpg", ".png"
                    GView.SetRowCellValue(myrowhandle, col_DOCFLAG, 3)
                Case ".zip", ".rar"
                    GView.SetRowCellValue(myrowhandle, col_DOCFLAG, 7)
                Case Else
                    GView.SetRowCellValue(myrowhandle, col_DOCFLAG, 5)
            End Select

            GView.SetRowCellValue(myrowhandle, colGKM_DDC, NoviDoc)
        End If

    End Sub

    ''' <summary>
    ''' Removes the focused line's document. GKM_DDC is split at its first '/', so "A/dir/f.pdf"
    ''' gives "A" as the first argument and "dir/f.pdf" as the path passed to DeleteDocument.
    ''' </summary>
    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_brisi.Click

        Dim myview As ColumnView = GCC.FocusedView
        Dim myDDC As String = myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_DDC)
        Dim res As String
        If Not String.IsNullOrWhiteSpace(myDDC) Then


            Dim myPath As String
            Dim myIndex As Integer = myDDC.IndexOf("/")
            Dim myLinia As String = myDDC.Substring(0, myIndex)
            myPath = myDDC.Substring(myIndex + 1)
            res = String.Empty
            res = classDocumentManager.DeleteDocument(myLinia, myPath)
            ' An empty result from DeleteDocument counts as success. Only then are GKM_DDC cleared
            ' and DOCFLAG reset to 0, which re-enables the attach items in cm_Opening.
            If String.IsNullOrWhiteSpace(res) Then
                myview.SetRowCellValue(myview.FocusedRowHandle, colGKM_DDC, String.Empty)
                myview.SetRowCellValue(myview.FocusedRowHandle, col_DOCFLAG, 0)
            End If
        End If
    End Sub

    Private Sub cm_RasporedTroskova_Click(sender As Object, e As EventArgs) Handles cm_RasporedTroskova.Click
        RasporedTroskova()
    End Sub

    ''' <summary>
    ''' Opens GKSingleForm as a non-modal MDI child editing the focused GView line, with
    ''' isGalraniaAVR = 1. Nothing opens when myPRIKAZ is 1.
    ''' </summary>
    Private Sub cm_AVR_Click(sender As Object, e As EventArgs) Handles cm_AVR.Click

        If myPRIKAZ = 1 Then
            Return
        End If


        ' The form is kept in the fGKSingle field, and each click replaces the reference. After a
        ' save, the form reports back through PopulateTLV_GRID_Callback.
        fGKSingle = New GKSingleForm
        fGKSingle.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
        fGKSingle.BrojStavki = GView.RowCount
        fGKSingle.MojID = GView.GetRowCellValue(GView.FocusedRowHandle, colGKM_ID)
        fGKSingle.IsNew = False
        fGKSingle.NastavakNaloga = False
        fGKSingle.isGalraniaFlex = True
        fGKSingle.isGalraniaAVR = 1
        fGKSingle.MdiParent = Me.MdiParent
        fGKSingle.Show()
    End Sub

    Private Sub cm_PVR_Click(sender As Object, e As EventArgs) Handles cm_PVR.Click
        If myPRIKAZ = 1 Then
            Return
        End If


        fGKSingle = New GKSingleForm
        fGKSingle.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
        fGKSingle.BrojStavki = GView.RowCount
        fGKSingle.MojID = GView.GetRowCellValue(GView.FocusedRowHandle, colGKM_ID)
        fGKSingle.IsNew = False
        fGKSingle.NastavakNaloga = False
        fGKSingle.isGalraniaFlex = True
        ' The only difference from cm_AVR_Click is isGalraniaAVR = 2 instead of 1.
        fGKSingle.isGalraniaAVR = 2
        fGKSingle.MdiParent = Me.MdiParent
        fGKSingle.Show()
    End Sub

    ''' <summary>
    ''' Asks the CloudGK service to swap the sides of the focused line, then mirrors the change in
    ''' the grid. Nothing runs when myPRIKAZ is 1.
    ''' </summary>
    Private Sub cm_suprotno_Click(sender As Object, e As EventArgs) Handles cm_suprotno.Click

        If myPRIKAZ = 1 Then
            Return
        End If

        Dim myGKM_ID As Integer = GView.GetFocusedRowCellValue(colGKM_ID)
        Dim myGKD_DUGUJE As Decimal = GView.GetFocusedRowCellValue(colGKM_DUGUJE)
        Dim myGKD_POTRAZUJE As Decimal = GView.GetFocusedRowCellValue(colGKM_POTRAZUJE)
        Dim oCloudGK As New CloudGKClient
        oCloudGK.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oCloudGK.ClientCredentials.UserName.Password = gAutoLoginPassword
        oCloudGK.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim Succeeded As Boolean = False

        ' Close is reached only when the call succeeds. Exit Sub in the Catch still runs Finally,
        ' which calls Abort on the unclosed client, and the grid stays untouched after a failure.
        Try
            oCloudGK.GKM_ZamjeniStrane(gFirmaGUID, myGKM_ID, myGKD_DUGUJE, myGKD_POTRAZUJE)
            oCloudGK.Close()
            Succeeded = True
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            If Not Succeeded Then
                oCloudGK.Abort()
            End If
        End Try

        ' The local change negates the moved amount. For example, GKM_DUGUJE 150 and GKM_POTRAZUJE
        ' 0 become 0 and -150, both formatted to two decimals. When both are non-zero, only the
        ' GKM_DUGUJE branch applies.
        If myGKD_DUGUJE <> 0 Then
            GView.SetFocusedRowCellValue(colGKM_DUGUJE, FormatNumber(0, 2))
            GView.SetFocusedRowCellValue(colGKM_POTRAZUJE, FormatNumber(-myGKD_DUGUJE, 2))
        Else
            GView.SetFocusedRowCellValue(colGKM_DUGUJE, FormatNumber(-myGKD_POTRAZUJE, 2))
            GView.SetFocusedRowCellValue(colGKM_POTRAZUJE, FormatNumber(0, 2))
        End If

        GCC.RefreshDataSource()

    End Sub

    ''' <summary>
    ''' Builds one VI_ row for each selected GView line that has a non-blank GKM_PARTNER, and passes
    ''' each row separately to classVirmani.Snimi. Lines with a blank partner are skipped.
    ''' </summary>
    Private Sub cm_Virmani_Click(sender As Object, e As EventArgs) Handles cm_Virmani.Click
        Dim vrBr As Integer
        Dim DT As New DataTable("DT")
        Dim DR As DataRow
        Dim pBr As classPartneri

        Dim Tmp_Partner As String = ""
        DT.Columns.Add("VI_VIRMANID", GetType(Integer))
        DT.Columns.Add("VI_UPLATIO", GetType(String))
        DT.Columns.Add("VI_SVRHA", GetType(String))
        DT.Columns.Add("VI_PRIM", GetType(String))
        DT.Columns.Add("VI_MJESTO", GetType(String))
        DT.Columns.Add("VI_DATUM", GetType(Date))
        DT.Columns.Add("VI_RAC1", GetType(String))
        DT.Columns.Add("VI_RAC2", GetType(String))
        DT.Columns.Add("VI_KM", GetType(Decimal))
        DT.Columns.Add("VI_HITNO", GetType(String))
        DT.Columns.Add("VI_BPO", GetType(String))
        DT.Columns.Add("VI_VRSTAU", GetType(String))
        DT.Columns.Add("VI_VRSTAP", GetType(String))
        DT.Columns.Add("VI_OPCINA", GetType(String))
        DT.Columns.Add("VI_BUORG", GetType(String))
        DT.Columns.Add("VI_PNB", GetType(String))
        DT.Columns.Add("VI_OD", GetType(Date))
        DT.Columns.Add("VI_DO", GetType(Date))

        DT.Columns.Add("VI_TIPVIRMANA", GetType(String))
        DT.Columns.Add("VI_SELECT", GetType(Boolean))
        DT.Columns.Add("VI_TIP", GetType(String))

        For vrBr = 0 To GView.RowCount - 1
            If GView.IsRowSelected(vrBr) Then
                Tmp_Partner = NullToPrazno(GView.GetRowCellValue(vrBr, colGKM_PARTNER)).Trim

                If Tmp_Partner = "" Then
                Else
                    DR = DT.NewRow
                    ' The classPartneri instance supplies the receiver fields and is disposed
                    ' right after its values are copied.
                    pBr = New classPartneri(Tmp_Partner)
                    DR("VI_VIRMANID") = NewInt()
                    DR("VI_UPLATIO") = GetFirma().FirmaIme & "," & GetFirma().Adresa & "," & GetFirma().Tel
                    DR("VI_SVRHA") = "Uplata po  " & GView.GetRowCellValue(vrBr, colGKM_DOK)
                    DR("VI_PRIM") = pBr.Naziv & "," & pBr.Ulica & "," & pBr.GradIme
                    DR("VI_MJESTO") = GetFirma().GradIme
                    DR("VI_DATUM") = FormatDateTime(Now, DateFormat.ShortDate)
                    DR("VI_RAC1") = GetFirma().RacunPlate
                    DR("VI_RAC2") = pBr.BankaRacun
                    ' The amount comes from whichever side is non-zero: GKM_DUGUJE 0 with
                    ' GKM_POTRAZUJE 200 gives 200.00. A non-zero GKM_DUGUJE always wins.
                    If CDec(GView.GetRowCellValue(vrBr, colGKM_DUGUJE)) = 0 Then

                        DR("VI_KM") = FormatNumber(GView.GetRowCellValue(vrBr, colGKM_POTRAZUJE), 2)
                    Else

                        DR("VI_KM") = FormatNumber(GView.GetRowCellValue(vrBr, colGKM_DUGUJE), 2)
                    End If
                    DR("VI_HITNO") = String.Empty
                    DR("VI_BPO") = String.Empty
                    DR("VI_VRSTAU") = String.Empty
                    DR("VI_VRSTAP") = String.Empty
                    DR("VI_OPCINA") = String.Empty
                    DR("VI_BUORG") = String.Empty
                    DR("VI_PNB") = String.Empty
                    DR("VI_OD") = System.DBNull.Value
                    DR("VI_DO") = System.DBNull.Value
                    DR("VI_TIPVIRMANA") = 3
                    DR("VI_SELECT") = BooleanUBit(True)
                    DR("VI_TIP") = ""
                    pBr.Dispose()
                    classVirmani.Snimi(True, DR)
                End If
            End If
        Next
        ' This message is shown even when no line was selected or every selected line lacked a
        ' partner.
        MsgBox("Virmani Kreirani")
    End Sub

    ''' <summary>
    ''' Collects GKM_ID mapped to partner and description for every selected line, then lets
    ''' PromjenaOpisaUpitna edit them modally. Nothing runs when myPRIKAZ is 1.
    ''' </summary>
    Private Sub cm_update_opis_Click(sender As Object, e As EventArgs) Handles cm_update_opis.Click
        If myPRIKAZ = 1 Then
            Return
        End If
        Dim pairs As New Dictionary(Of Integer, Tuple(Of String, String))
        Dim GKM_ID As Integer = 0
        Dim GKD_OPIS As String = ""
        Dim PARTNER As String = ""
        For i As Integer = 0 To GView.RowCount - 1
            If GView.IsRowSelected(i) Then
                ' A null GKM_ID becomes 0 through NullToNula, and blank partner or description
                ' values become empty strings.
                GKM_ID = Convert.ToInt32(NullToNula(GView.GetRowCellValue(i, colGKM_ID)))
                PARTNER = NullToPrazno(GView.GetRowCellValue(i, colPARTNER)).Trim
                GKD_OPIS = NullToPrazno(GView.GetRowCellValue(i, colGKM_OPIS)).Trim
                pairs.Add(GKM_ID, New Tuple(Of String, String)(PARTNER, GKD_OPIS))
            End If
        Next

        Using oUpitnaForma As New PromjenaOpisaUpitna
            oUpitnaForma.myPairs = pairs
            oUpitnaForma.PromjenaOpisaUpitnaCallBack = New RefreshDelegat(AddressOf PromjenaOpisaUpitnaCallBack)
            oUpitnaForma.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Returns False at the first GView row with a blank GKM_KONTO, and True otherwise, including
    ''' when the grid has no rows.
    ''' </summary>
    Private Function ProvjeraIspravnostiNaloga() As Boolean
        Dim i As Integer
        Dim myBroj As Boolean = True
        For i = 0 To GView.RowCount - 1
            If String.IsNullOrWhiteSpace(Convert.ToString(GView.GetRowCellValue(i, colGKM_KONTO))) Then
                myBroj = False
                Exit For
            End If
        Next i
        Return myBroj

    End Function

    ''' <summary>
    ''' Refreshes the fToDo list only when that form instance exists.
    ''' </summary>
    Private Sub OsvjeziToDo()

        If Not fToDo Is Nothing Then
            fToDo.PopulateList()
        End If
    End Sub


    ''' <summary>
    ''' Called after GKSingleForm saves. It makes the tree row whose LokalniID equals
    ''' VN_Nalog_Godina the focused one, reloading the detail grid when focus moves, and then
    ''' focuses the saved line idStavke.
    ''' </summary>
    Private Sub PopulateTLV_GRID_Callback(ByVal idStavke As Integer, ByVal VN_Nalog_Godina As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Godina As Integer)

        Dim myRedBroj As Integer
        Dim myFocusedRowHandle, myNewRow As Integer,
            newRow As Boolean = False

        myRedBroj = GViewTree.LocateByValue(0, collLokalniID, VN_Nalog_Godina)
        myFocusedRowHandle = GViewTree.FocusedRowHandle
        ' LocateByValue and FocusedRowHandle give Integer.MinValue when there is no row, and group
        ' rows have negative handles. Both checks keep only real data rows.
        If myRedBroj <> Integer.MinValue AndAlso myRedBroj >= 0 Then
            If myFocusedRowHandle <> Integer.MinValue AndAlso myFocusedRowHandle >= 0 Then
                If myRedBroj = myFocusedRowHandle Then
                    newRow = False
                Else

                    GViewTree.ClearSelection()
                    GViewTree.SelectRow(myRedBroj)
                    GViewTree.FocusedRowHandle = myRedBroj
                    PopulateGrid()
                    newRow = False

                End If
                ' When the saved date differs from the tree row's date, the date, year and
                ' LokalniID are written back so the tree matches the saved values.
                If DatNalog <> GViewTree.GetRowCellValue(myRedBroj, collGKM_DATNALOG) Then
                    GViewTree.SetRowCellValue(myRedBroj, collGKM_DATNALOG, DatNalog)
                    GViewTree.SetRowCellValue(myRedBroj, collGKM_GODINA, Godina)
                    GViewTree.SetRowCellValue(myRedBroj, collLokalniID, VN_Nalog_Godina)
                End If


            Else
                newRow = True
            End If
        Else
            newRow = True
        End If
        ' A missing tree row is added to the tree's DataTable, located again by LokalniID to get
        ' its handle, and focused. PopulateGrid then loads its lines.
        If newRow Then
            Dim myNewTLVDR As DataRow = CType(Me.GCCTree.DataSource, DataTable).NewRow

            myNewTLVDR("GKM_VN") = VN
            myNewTLVDR("GKM_NALOG") = Nalog
            myNewTLVDR("GKM_DATNALOG") = DatNalog
            myNewTLVDR("GKM_GODINA") = Godina
            myNewTLVDR("LokalniID") = VN_Nalog_Godina

            CType(Me.GCCTree.DataSource, DataTable).Rows.Add(myNewTLVDR)
            myNewRow = GViewTree.LocateByValue(0, collLokalniID, VN_Nalog_Godina)
            GViewTree.UnselectRow(GViewTree.FocusedRowHandle)
            GViewTree.SelectRow(myNewRow)
            GViewTree.FocusedRowHandle = myNewRow
            PopulateGrid()

        Else
            ' For an existing tree row, the saved line is focused in GView if it can be found.
            myNewRow = GView.LocateByValue(0, colGKM_ID, idStavke)
            If myNewRow <> Integer.MinValue AndAlso myNewRow >= 0 Then
                GView.UnselectRow(GView.FocusedRowHandle)
                GView.SelectRow(myNewRow)
                GView.FocusedRowHandle = myNewRow
            End If
        End If

        ' The panel saldo is recalculated on every path, after the grids are updated.
        PreracunPanelaSaldo()

    End Sub


    ''' <summary>
    ''' Online, the row is converted with Drow_DS and saved by classSnimiGKDnevni.SnimiStavku on a
    ''' background thread, which does not keep the process alive. Offline, the row goes into the
    ''' cache, which is then synced to XML.
    ''' </summary>
    Friend Sub SnimiStavkuThreadStart(ByVal isNew As Boolean, ByVal drow As DataRow)

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim snimiStavkuObjekat As New classSnimiGKDnevni(fGKDnevni, isNew, Drow_DS(drow, False))
            SnimiGKDnevniThread = New Thread(AddressOf snimiStavkuObjekat.SnimiStavku)
            SnimiGKDnevniThread.Name = "SnimiGKDnevni"
            SnimiGKDnevniThread.IsBackground = True
            SnimiGKDnevniThread.Start()
        Else

            Dim CCRow As DataRow
            If isNew Then
                ' New rows are imported into cachoGKMaster. Existing rows are found by GKM_ID
                ' through Rows.Find, which needs the cache's primary key, and are copied column by
                ' column by name, so drow must contain every cache column.
                classGKDnevni.cachoGKMaster.ImportRow(drow)
            Else
                CCRow = classGKDnevni.cachoGKMaster.Rows.Find(drow.Item("GKM_ID"))
                For i As Integer = 0 To CCRow.Table.Columns.Count - 1
                    CCRow.Item(CCRow.Table.Columns(i).ColumnName) = drow.Item(CCRow.Table.Columns(i).ColumnName)
                Next
            End If
            XML_Sync("tblGKMaster")

            ' After an offline save the row is selected and focused at once, because no later id
            ' replacement happens on this path.
            Dim NewRowNum As Integer = GView.LocateByValue(0, colGKM_ID, drow.Item("GKM_ID"))
            GView.ClearSelection()
            GView.SelectRow(NewRowNum)
            GView.FocusedRowHandle = NewRowNum

        End If

    End Sub

    ''' <summary>
    ''' Finishes a save for the row that was added with tmpID. A non-empty sMessage deletes that row
    ''' and shows an error, while success swaps tmpID for NewID and focuses the row.
    ''' </summary>
    Friend Sub SnimiStavkuThreadEnd(ByVal tmpID As Integer, ByVal NewID As Integer, ByVal sMessage As String)

        Dim NewRowNum As Integer = GView.LocateByValue(0, colGKM_ID, tmpID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then

            If NewRowNum <> Integer.MinValue AndAlso NewRowNum >= 0 Then
                GView.DeleteRow(NewRowNum)
            End If
            ' A numeric message is treated as a code and translated with LR, so "12" is shown as
            ' LR(12, -1). Any other text is shown with a "CallBack: " prefix.
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If NewRowNum <> Integer.MinValue AndAlso NewRowNum >= 0 Then
                GView.SetRowCellValue(NewRowNum, colGKM_ID, NewID)
                GView.ClearSelection()
                GView.SelectRow(NewRowNum)
                GView.FocusedRowHandle = NewRowNum
            End If
        End If
    End Sub

    Private Sub cm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        ' A journal line without a document can get one; a line with a document can be opened or have it removed.
        Dim myview As DevExpress.XtraGrid.Views.Base.ColumnView = GCC.FocusedView
        ' NullToPrazno makes a DBNull cell count as empty. Only an exact "" enables the attach
        ' items, so a value made only of spaces counts as an existing document.
        If NullToPrazno(myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_DDC)) = "" Then
            cm_new.Enabled = True
            cm_view.Enabled = False
            cm_new_temp.Enabled = True
            cm_brisi.Enabled = False
        Else
            cm_new.Enabled = False
            cm_view.Enabled = True
            cm_new_temp.Enabled = False
            cm_brisi.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the focused line's GKM_DDC value through classDocumentManager.Open, and does nothing
    ''' when the value is blank.
    ''' </summary>
    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim myview As DevExpress.XtraGrid.Views.Base.ColumnView = GCC.FocusedView
        Dim docStr As String = NullToPrazno(myview.GetRowCellValue(myview.FocusedRowHandle, colGKM_DDC))
        If Not String.IsNullOrWhiteSpace(docStr) Then
            classDocumentManager.Open(docStr)
        End If
    End Sub
End Class
