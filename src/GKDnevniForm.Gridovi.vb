' Drives the form's two linked grids and the invoice import that writes into them. The tree grid
' lists order rows (keyed by VN, Nalog and date) for the mode picked in cboGodina, and focusing
' one reloads the detail grid. Each detail reload then refreshes the saldo panel and the button
' states. The import callback reuses this path: it rebuilds the tree, focuses the matching order,
' and links imported invoice rows to entries on accounts of type 152 or 153. For each link it
' moves the source files into an OBRADJENO subfolder, uploads the PDF to the cloud document
' service and stamps the entry's document flag and path. The shared isLoading flag keeps focus
' changes and splitter moves from reloading while the tree is being rebuilt.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Data
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Threading
Imports System.ServiceModel
Imports DevExpress.XtraCharts


Partial Public Class GKDnevniForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Both import buttons open the same non-modal import form with this form as owner and differ
    ''' only in the sender tag, "KUF" here and "KIF" below; the form is handed
    ''' Import_Syvoza_CallBack to call with its results.
    ''' </summary>
    Private Sub btnImportSyvoza_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportSyvozaKUF.ItemClick
        Dim myForm As New GKImportSyvoza
        myForm.myCallBack = AddressOf Me.Import_Syvoza_CallBack
        myForm.myPosiljalac = "KUF"
        myForm.Owner = Me
        myForm.Show()
    End Sub

    Private Sub btnImportSyvozaKIF_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportSyvozaKIF.ItemClick
        Dim myForm As New GKImportSyvoza
        myForm.myCallBack = AddressOf Me.Import_Syvoza_CallBack
        myForm.myPosiljalac = "KIF"
        myForm.Owner = Me
        myForm.Show()
    End Sub
    ''' <summary>
    ''' DT holds the imported rows; this method reads its RACUN, DATUM and DATOTEKA columns, while
    ''' VN, Nalog and DatumNaloga identify the order to open and myPath is the folder holding the
    ''' imported files.
    ''' </summary>
    Private Sub Import_Syvoza_CallBack(ByVal VN As String, ByVal Nalog As String, ByVal DatumNaloga As Date, ByVal DT As DataTable, ByVal myPath As String, ByVal myPosiljalac As String)

        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim myExtension As String = ""
        Dim myPDFFile As String = ""
        ' Upper limit of 1048576 bytes for each PDF; a larger file ends the whole callback at the
        ' size check.
        Dim myFileSize As Long = 1048576 ' 1024 ^ 2
        Dim myTableName As String = ""
        Dim K As classKonta
        Dim myDatoteka As String = ""
        Dim myDatotekaTo As String = ""
        Dim myError As String = ""
        Dim myError2 As String = ""

        ' With isLoading set, GViewTree_FocusedRowChanged does nothing, so focusing the matching
        ' row reloads the detail grid only once, through the explicit PopulateGrid call; when no
        ' row matches, the detail grid keeps the rows it already showed.
        isLoading = True
        PopulateTLV()
        For i = 0 To GViewTree.RowCount - 1
            If Me.GViewTree.GetRowCellValue(i, collGKM_VN) = VN AndAlso Me.GViewTree.GetRowCellValue(i, collGKM_NALOG) = Nalog AndAlso CDate(Me.GViewTree.GetRowCellValue(i, collGKM_DATNALOG)) = DatumNaloga Then
                Me.GViewTree.ClearSelection()
                Me.GViewTree.SelectRow(i)
                Me.GViewTree.FocusedRowHandle = i
                PopulateGrid()
                Exit For
            End If
        Next
        isLoading = False

        ' "0" marks an imported row whose PDF has not yet been moved; only a successful PDF move
        ' sets it to "1", and rows left at "0" are listed in the closing message.
        DT.Columns.Add("PDF", GetType(String))
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i)("PDF") = "0"
        Next
        DT.AcceptChanges()

        If Not System.IO.Directory.Exists(myPath & "\OBRADJENO") Then
            System.IO.Directory.CreateDirectory(myPath & "\OBRADJENO")
        End If

        ' Every imported row is compared with every grid entry, so one invoice is attached to each
        ' 152/153 entry that has the same document number and date.
        For i = 0 To DT.Rows.Count - 1
            For j = 0 To GView.RowCount - 1
                '152 Potraživanja 153 Obaveze
                K = New classKonta(CStr(Me.GView.GetRowCellValue(j, colGKM_KONTO)))
                If K IsNot Nothing Then
                    If K.TipKonta = "152" Or K.TipKonta = "153" Then
                        ' An entry matches when its document number equals RACUN and its document
                        ' date equals DATUM.
                        If Me.GView.GetRowCellValue(j, colGKM_DOK) = DT.Rows(i)("RACUN") AndAlso CDate(Me.GView.GetRowCellValue(j, colGKM_DATDOK)) = CDate(DT.Rows(i)("DATUM")) Then
                            Dim ROW_ID As Integer = CInt(Me.GView.GetRowCellValue(j, colGKM_ID))
                            ' ROW_NOTE is the note sent with the upload: "D: " followed by
                            ' document number, document date and description.
                            Dim ROW_NOTE As String = "D: " & Me.GView.GetRowCellValue(j, colGKM_DOK) & " " & Me.GView.GetRowCellValue(j, colGKM_DATDOK) & " " & Me.GView.GetRowCellValue(j, colGKM_OPIS)
                            Dim GUID As String = String.Empty
                            ' Entries with ID 0 are skipped; any other ID, negative ones included,
                            ' goes on to the file handling.
                            If ROW_ID <> 0 Then
                                ' File.Move throws when the target exists, so an old copy in
                                ' OBRADJENO is deleted first; a failed delete is ignored and shows
                                ' up instead as a move error in myError.
                                myDatoteka = myPath & "\" & DT.Rows(i)("DATOTEKA")
                                myDatotekaTo = myPath & "\OBRADJENO\" & DT.Rows(i)("DATOTEKA")
                                If System.IO.File.Exists(myDatotekaTo) Then
                                    Try
                                        System.IO.File.Delete(myDatotekaTo)
                                    Catch
                                    End Try
                                End If
                                If System.IO.File.Exists(myDatoteka) Then
                                    Try
                                        System.IO.File.Move(myDatoteka, myDatotekaTo)
                                    Catch ex As Exception
                                        myError += ex.Message & vbNewLine
                                    End Try
                                End If

                                ' The companion .nap file shares the XML's base name; when the
                                ' first move fails, the retry builds the source path with an
                                ' upper-case .NAP extension, and a second failure is collected.
                                myDatoteka = System.IO.Path.GetFileNameWithoutExtension(myDatoteka) & ".nap"
                                myDatoteka = myPath & "\" & myDatoteka
                                If System.IO.File.Exists(myDatoteka) Then
                                    myDatotekaTo = myPath & "\OBRADJENO\" & System.IO.Path.GetFileNameWithoutExtension(myDatoteka) & ".nap"

                                    If System.IO.File.Exists(myDatotekaTo) Then
                                        Try
                                            System.IO.File.Delete(myDatotekaTo)
                                        Catch
                                        End Try
                                    End If

                                    Try
                                        System.IO.File.Move(myDatoteka, myDatotekaTo)
                                    Catch
                                        Try
                                            myDatoteka = System.IO.Path.GetFileNameWithoutExtension(myDatoteka) & ".NAP"
                                            myDatoteka = myPath & "\" & myDatoteka
                                            System.IO.File.Move(myDatoteka, myDatotekaTo)
                                        Catch ex As Exception
                                            myError += ex.Message & vbNewLine
                                        End Try
                                    End Try
                                End If


                                ' The PDF path comes from the XML name by swapping the extension
                                ' in three spellings, e.g. "R1.Xml" becomes "R1.pdf".
                                myPDFFile = myPath & "\" & DT.Rows(i)("DATOTEKA")
                                myPDFFile = myPDFFile.Replace(".XML", ".pdf")
                                myPDFFile = myPDFFile.Replace(".xml", ".pdf")
                                myPDFFile = myPDFFile.Replace(".Xml", ".pdf")
                                If System.IO.File.Exists(myPDFFile) Then

                                    myExtension = System.IO.Path.GetExtension(myPDFFile)

                                    Dim myFile As String = System.IO.Path.GetFileName(myPDFFile)
                                    Dim fs As New System.IO.FileStream(myPDFFile, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                                    ' Example: the limit shows as 1048576 / 1024 = 1024 kB, and a
                                    ' 1200000-byte file as about 1171.88 kB. Exit Sub here leaves
                                    ' later rows unprocessed and skips both closing messages.
                                    If fs.Length > myFileSize Then
                                        WarningMessage("Over Size (" & FMDec((myFileSize / 1024), 2) & ") " & FMDec((fs.Length / 1024), 2) & " kB")
                                        fs.Close()
                                        fs.Dispose()
                                        Exit Sub
                                    End If
                                    Dim stream As System.IO.Stream = fs
                                    Dim reader As New System.IO.BinaryReader(stream)
                                    ' The whole file is read into memory; the size check above
                                    ' keeps its length well inside Integer range for CInt.
                                    Dim myData As Byte() = reader.ReadBytes(CInt(stream.Length))

                                    ' A new service client is built for each upload, using the
                                    ' auto-login credentials and the endpoint from
                                    ' Get_BL_Service_URI. It is closed after a returned call and
                                    ' aborted when the call throws.
                                    Dim myCloudDocumentManager = New CloudDocumentManager.CloudDocumentManagerClient
                                    myCloudDocumentManager.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                                    myCloudDocumentManager.ClientCredentials.UserName.Password = gAutoLoginPassword
                                    myCloudDocumentManager.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))

                                    myTableName = "GlavnaKnjiga"
                                    Dim myFileName As String = ""
                                    ' The stored name is the entry ID plus the PDF's extension,
                                    ' e.g. ID 4711 gives "4711.pdf" under table "GlavnaKnjiga".
                                    myFileName = ROW_ID & myExtension
                                    Try
                                        GUID = myCloudDocumentManager.UploadDocument(gFirmaGUID, myTableName, myFileName, ROW_NOTE, myData)
                                        myCloudDocumentManager.Close()
                                        ' The service reports failure as a string starting with
                                        ' "ERROR:"; the text after those six characters is shown,
                                        ' and Continue For moves on to the next grid entry. On
                                        ' success GUID becomes e.g. "GlavnaKnjiga/4711.pdf|<size
                                        ' in kB>".
                                        If GUID.StartsWith("ERROR:") Then
                                            WarningMessage(GUID.Substring(6))
                                            fs.Close()
                                            fs.Dispose()
                                            Continue For
                                        Else
                                            GUID = myTableName & "/" & myFileName & "|" & FormatNumber(fs.Length / 1024, 2)
                                        End If
                                    Catch pEx As System.Net.WebException
                                        fs.Close()
                                        myCloudDocumentManager.Abort()
                                        GlobalServiceMessage("GKDnevni_syvoza_CallBack", pEx.ToString)
                                        Exit Sub
                                    Catch ex As Exception
                                        fs.Close()
                                        myCloudDocumentManager.Abort()
                                        WarningMessage(ex.ToString)
                                        Exit Sub
                                    End Try

                                    fs.Close()
                                    fs.Dispose()


                                    Try

                                        If Not System.IO.Directory.Exists(myPath & "\OBRADJENO") Then
                                            System.IO.Directory.CreateDirectory(myPath & "\OBRADJENO")
                                        End If
                                        ' myDatoteka holds the .nap path built above, so its base
                                        ' name yields the PDF name in myPath. A successful move
                                        ' sets PDF to "1"; when it fails, the retry builds the
                                        ' source with upper-case .PDF.
                                        myDatoteka = System.IO.Path.GetFileNameWithoutExtension(myDatoteka) & ".pdf"
                                        myDatoteka = myPath & "\" & myDatoteka
                                        If System.IO.File.Exists(myDatoteka) Then
                                            Dim myFileInfo As New IO.FileInfo(myDatoteka)

                                            myDatoteka = myPath & "\" & myFileInfo.Name
                                            myDatotekaTo = myPath & "\OBRADJENO\" & System.IO.Path.GetFileNameWithoutExtension(myDatoteka) & ".pdf"

                                            If System.IO.File.Exists(myDatotekaTo) Then
                                                ' This delete has no try of its own; a failure here
                                                ' is caught by the outer handler and recorded in
                                                ' myError.
                                                System.IO.File.Delete(myDatotekaTo)
                                            End If

                                            Try
                                                System.IO.File.Move(myDatoteka, myDatotekaTo)
                                                DT.Rows(i)("PDF") = "1"
                                            Catch
                                                Try
                                                    myDatoteka = System.IO.Path.GetFileNameWithoutExtension(myDatoteka) & ".PDF"
                                                    myDatoteka = myPath & "\" & myDatoteka
                                                    System.IO.File.Move(myDatoteka, myDatotekaTo)
                                                Catch ex As Exception
                                                    myError += ex.Message & vbNewLine
                                                End Try
                                            End Try

                                        End If

                                    Catch ex As Exception
                                        myError += ex.Message & vbNewLine
                                    End Try


                                    ' GUID is non-empty here only after a successful upload. X(0)
                                    ' is the stored path without the size, and its extension picks
                                    ' the flag: .doc/.docx 6, .xls/.xlsx 2, .pdf 4, .jpg/.png 3,
                                    ' .zip/.rar 7, anything else 5.
                                    If Not String.IsNullOrWhiteSpace(GUID) AndAlso Not GUID.StartsWith("ERROR:") Then
                                        Dim X() As String = GUID.Split("|")
                                        Dim myEx As String = IO.Path.GetExtension(X(0).ToString).ToLower

                                        Select Case myEx
                                            Case ".doc", ".docx"
                                                GView.SetRowCellValue(j, col_DOCFLAG, 6)
                                            Case ".xls", ".xlsx"
                                                GView.SetRowCellValue(j, col_DOCFLAG, 2)
                                            Case ".pdf"
                                                GView.SetRowCellValue(j, col_DOCFLAG, 4)
                                            Case ".jpg", ".png"
                                                GView.SetRowCellValue(j, col_DOCFLAG, 3)
                                            Case ".zip", ".rar"
                                                GView.SetRowCellValue(j, col_DOCFLAG, 7)
                                            Case Else
                                                GView.SetRowCellValue(j, col_DOCFLAG, 5)
                                        End Select
                                        ' Both values are written into the grid's bound rows
                                        ' through the view; nothing here saves them.
                                        GView.SetRowCellValue(j, colGKM_DDC, X(0).ToString)

                                    End If

                                End If

                            End If
                        End If
                    End If
                End If
            Next
        Next

        ' Lists every imported file whose PDF was not moved into OBRADJENO.
        For i = 0 To DT.Rows.Count - 1
            If DT.Rows(i)("PDF") = "0" Then
                myError2 += "Nema PDF Datoteke za:" & System.IO.Path.GetFileName(DT.Rows(i)("DATOTEKA")) & vbNewLine
            End If
        Next

        ' File errors take precedence: when any were collected they are shown as critical and the
        ' missing-PDF list is not shown.
        If myError <> "" Then
            MsgBox(myError, MsgBoxStyle.Critical)
            Exit Sub
        End If

        If myError2 <> "" Then
            MsgBox(myError2, MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' A myPRIKAZ of 0 enables new and services, plus edit, print, post and forms when the grid has
    ''' rows. Any other value leaves only print and forms, and only when rows exist. Afterwards, GK
    ''' rights below 5 turn off new, edit, post and services whatever the mode.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If myPRIKAZ = 0 Then
            btnNovi.Enabled = True
            btnServisi.Enabled = True

            If GView.RowCount > 0 Then
                btnIzmjeni.Enabled = True
                btnPrint.Enabled = True
                btnKnjizi.Enabled = True
                btnObrasci.Enabled = True
            Else
                btnIzmjeni.Enabled = False
                btnPrint.Enabled = False
                btnKnjizi.Enabled = False
                btnObrasci.Enabled = False
            End If
        Else
            btnNovi.Enabled = False
            btnIzmjeni.Enabled = False
            btnKnjizi.Enabled = False
            btnServisi.Enabled = False
            If GView.RowCount > 0 Then
                btnPrint.Enabled = True
                btnObrasci.Enabled = True
            Else
                btnPrint.Enabled = False
                btnObrasci.Enabled = False
            End If
        End If

        If GetUser.UserRights(gFirmaGUID).GK < 5 Then
            btnNovi.Enabled = False
            btnIzmjeni.Enabled = False
            btnKnjizi.Enabled = False
            btnServisi.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the combo's table with a fixed first row "Dnevnik" and its localized caption. In
    ''' online mode a background thread loads further rows that DisplayDataGodine merges in later,
    ''' so the combo starts on "Dnevnik" before those rows arrive.
    ''' </summary>
    Private Sub PopulateCboGodina()

        '--ucitaj godine
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(System.String))
        xDTGodine.Columns.Add("Naziv", GetType(System.String))

        Dim row1 As Data.DataRow = xDTGodine.NewRow()

        row1.Item("DD") = "Dnevnik"
        row1.Item("Naziv") = LR(2098, -1)    'Dnevnik

        xDTGodine.Rows.Add(row1)
        If gOnlineOffLine = OnlineOffLine.Online Then
            Dim [myClass] As New classGKDnevni
            [myClass].CallClientCallback = (New PravilaIzvodaDelegat(AddressOf DisplayDataGodine))
            GodineThread = New System.Threading.Thread(AddressOf [myClass].PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If

        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"

        ' The lookup column is added only once; the flag stops repeated calls from adding
        ' duplicate columns.
        If Not bDodaoGodineKol Then
            Dim LookUpColumnInfo1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(LookUpColumnInfo1)
            bDodaoGodineKol = True
        End If
        cboGodina.EditValue = "Dnevnik"

    End Sub

    ''' <summary>
    ''' Runs on the loader thread; when the form's handle exists it re-posts itself to the UI
    ''' thread, otherwise it merges directly. Because no primary key is set on xDTGodine, the merged
    ''' rows are appended after "Dnevnik".
    ''' </summary>
    Private Sub DisplayDataGodine(ByVal myDT As DataTable)
        ' A form whose window is gone (closed before the years came) takes them here, as before.
        If Me.InvokeRequired AndAlso Me.IsHandleCreated Then
            Try
                Me.BeginInvoke(New PravilaIzvodaDelegat(AddressOf DisplayDataGodine), myDT)
                Return
            Catch ex As InvalidOperationException
            End Try
        End If
        xDTGodine.Merge(myDT)
    End Sub

    ''' <summary>
    ''' Keeps GroupControl2 as wide as the splitter position, except while isLoading is set.
    ''' </summary>
    Private Sub SplitContainer_SplitterMoved(sender As Object, e As EventArgs) Handles SplitContainer.SplitterMoved
        If Not isLoading Then
            GroupControl2.Width = SplitContainer.SplitterPosition
        End If
    End Sub

    ''' <summary>
    ''' The combo value picks the tree mode: "Dnevnik" gives type 0; a non-numeric value such as
    ''' "10-12" gives type 1 with from 10 and to 12; a numeric value gives type 2 with that number
    ''' as the upper bound and 0 as the lower.
    ''' </summary>
    Private Sub PopulateTLV()

        SetHourGlass(True)
        Dim myDT As DataTable
        Dim myTip As Short, myOd As Short, myDo As Short
        If cboGodina.EditValue = "Dnevnik" Then
            myTip = 0
            myOd = 0
            myDo = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            'MP-MP Prikaz perioda ako nije neka godina
            myTip = 1
            Dim myArray() As String = cboGodina.EditValue.ToString.Split("-")
            myOd = CShort(myArray(0).ToString)
            myDo = CShort(myArray(1).ToString)
        Else
            myTip = 2
            myOd = 0
            myDo = CShort(cboGodina.EditValue)
        End If
        myDT = classGKDnevni.PopulateTreeListView(myTip, myOd, myDo)
        Me.GCCTree.DataSource = myDT
        myDT.Dispose()

        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Without a valid focused tree row, the detail grid is bound to a row-less copy of the cached
    ''' master table, so its columns stay in place.
    ''' </summary>
    Private Sub PopulateGrid()

        If GViewTree.FocusedRowHandle = Integer.MinValue OrElse GViewTree.FocusedRowHandle < 0 Then
            Me.GCC.DataSource = classGKDnevni.cachoGKMaster.Clone
        Else
            Dim myView As DevExpress.XtraGrid.Views.Base.ColumnView = CType(Me.GCCTree.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
            If myView.FocusedRowHandle = Integer.MinValue Then
                Me.GCC.DataSource = classGKDnevni.cachoGKMaster.Clone
                Exit Sub
            End If
            ' A focused handle past the last row is moved back to the last row. The return skips
            ' the saldo and button refresh; the focus change raises FocusedRowChanged, which
            ' reloads the grid unless isLoading is set.
            If myView.RowCount <= myView.FocusedRowHandle Then
                myView.FocusedRowHandle = myView.RowCount - 1
                Exit Sub
            End If
            SetHourGlass(True)
            ' Read errors are ignored: myVN then stays empty, which binds the empty copy, and
            ' myGodina keeps 2010 only if its own cell could not be read.
            Dim myVN As String = "", myNalog As String = "", myGodina As Short = 2010

            Try
                myVN = (myView.GetRowCellValue(myView.FocusedRowHandle, collGKM_VN)).ToString
                myNalog = (myView.GetRowCellValue(myView.FocusedRowHandle, collGKM_NALOG)).ToString
                myGodina = CShort(myView.GetRowCellValue(myView.FocusedRowHandle, collGKM_GODINA).ToString)
            Catch
            End Try

            If Not dtStavke Is Nothing Then dtStavke = Nothing
            If String.IsNullOrEmpty(myVN) Then
                Me.GCC.DataSource = classGKDnevni.cachoGKMaster.Clone
            Else
                dtStavke = classGKDnevni.PopulateGrid(myVN, myNalog, myGodina, myPRIKAZ)
                ' GKM_ID becomes the key of the entry table, so rows can be found by entry ID.
                dtStavke.PrimaryKey = {dtStavke.Columns("GKM_ID")}
                Me.GCC.DataSource = dtStavke
            End If
            SetHourGlass(False)
        End If

        ' Every path that reaches here refreshes the saldo panel and the buttons from the rows
        ' just bound.
        PreracunPanelaSaldo()

        ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Delete in the tree removes the whole focused order through BrisiNalog; in the entry grid
    ''' below, Delete removes one entry and Enter edits it.
    ''' </summary>
    Private Sub GViewTree_KeyDown(sender As Object, e As KeyEventArgs) Handles GViewTree.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Delete Then
            Me.BrisiNalog()
        End If
    End Sub

    Private Sub GViewTree_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GViewTree.FocusedRowChanged
        If Not isLoading Then
            PopulateGrid()
        End If
    End Sub

    ''' <summary>
    ''' Paints only the account and document cells of data rows. Account cells are underlined for
    ''' type 152 or 153, the types the import links, and turn red when the entry ID is negative.
    ''' </summary>
    Private Sub GView_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GView.CustomDrawCell

        If e.Column.FieldName <> "GKM_KONTO" And e.Column.FieldName <> "GKM_DOK" Then Exit Sub

        If e.RowHandle < 0 Then Exit Sub
        If e.Column Is colGKM_KONTO Then
            If Me.GView.GetRowCellValue(e.RowHandle, colK_TIPKONTA) = "152" Or Me.GView.GetRowCellValue(e.RowHandle, colK_TIPKONTA) = "153" Then
                e.Appearance.Font = New Font("Tahoma", 8.25, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            End If

            If CInt(GView.GetRowCellDisplayText(e.RowHandle, colGKM_ID)) < 0 Then
                e.Appearance.ForeColor = Color.Red
            End If

        ElseIf e.Column Is colGKM_DOK AndAlso Not bZatvaranjeHronoloskiZaBojenje Then
            Dim sDisplayText As String = e.DisplayText
            Dim bMoraChack As Boolean = False
            If Me.GView.GetRowCellValue(e.RowHandle, colK_TIPKONTA) = "152" Then
                'MODOVI ZA OBILJEŽAVANJE - Potraživanja
                If Me.GView.GetRowCellValue(e.RowHandle, colGKM_POTRAZUJE) <> 0D AndAlso Me.GView.GetRowCellValue(e.RowHandle, colGKM_VEZNIID) = 0 Then
                    bMoraChack = True
                End If

            ElseIf Me.GView.GetRowCellValue(e.RowHandle, colK_TIPKONTA) = "153" Then
                'MODOVI ZA OBILJEŽAVANJE - Obaveze
                If Me.GView.GetRowCellValue(e.RowHandle, colGKM_DUGUJE) <> 0D AndAlso Me.GView.GetRowCellValue(e.RowHandle, colGKM_VEZNIID) = 0 Then
                    bMoraChack = True
                End If
            End If

            If bMoraChack Then

                Dim br As System.Drawing.Drawing2D.LinearGradientBrush = New System.Drawing.Drawing2D.LinearGradientBrush(e.Bounds, Color.White, Color.Black, System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
                br.InterpolationColors = colorBlend
                e.Cache.FillRectangle(br, e.Bounds)
                br.Dispose()

                e.Cache.DrawString(sDisplayText, e.Appearance.Font, Brushes.Black, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, CType(e.Bounds.Height, Single)))

                ' Handled suppresses the grid's default painting, which is why the text is drawn
                ' by hand in black over the gradient.
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only a left double-click on a data row opens the editor; group and special rows have
    ''' negative handles and are ignored.
    ''' </summary>
    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick

        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Me.Izmjeni()
            End If
        End If
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Enter
                Me.Izmjeni()
            Case System.Windows.Forms.Keys.Delete
                Me.BrisiStavku()
        End Select
    End Sub

End Class
