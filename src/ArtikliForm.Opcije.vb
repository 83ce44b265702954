' Builds and handles the options drop-down of the items form. PopulateComboOpcije fills cboOpcije
' with a fixed ID/Naziv table. cboOpcije_EditValueChanged then dispatches on the chosen ID to save
' or reset grid settings, clear the filter, import or export the classArtikal.cacheArtikli item
' cache (.sif XML, Excel, CSV), open the translation, barcode and sales-channel forms, or switch
' the grid to multi-select. The IDs in the table must match the string Case labels in the handler,
' so both must be renumbered together. Several branches reload the cache by queueing QueueArtikli
' on the thread pool, and the exports require a nonzero Sistemski right.
Imports System.Text
Imports System.IO
Imports System.Web

Imports LineWin.CloudDocumentManager

Imports System.Data.SqlClient

Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraPrinting

Partial Public Class ArtikliForm

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds an in-memory table for the drop-down: ID is the value the handler switches on and
    ''' Naziv is the visible text, taken either from LR by number or from a literal caption.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim dtOpcije As New DataTable("Opcije")
        ' ID is Int16, so EditValue arrives as a boxed Short; the handler compares its ToString
        ' with "0" to "23", which does not depend on the numeric type.
        dtOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim rowNew As System.Data.DataRow

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 0
        rowNew("Naziv") = LR(61)
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 1
        rowNew("Naziv") = LR(62)
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 2
        rowNew("Naziv") = LR(138)
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 3
        rowNew("Naziv") = LR(161)
        dtOpcije.Rows.Add(rowNew)


        rowNew = dtOpcije.NewRow
        rowNew("ID") = 4
        rowNew("Naziv") = "Export .sif"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 5
        rowNew("Naziv") = "Import .sif"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 6
        rowNew("Naziv") = "Sync"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 7
        rowNew("Naziv") = "Refresh"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 8
        rowNew("Naziv") = LR(2886)
        dtOpcije.Rows.Add(rowNew)


        ' Row 9 is added only when ImaLicencuLomPoslova returns True; otherwise the IDs jump from
        ' 8 to 10 and Case "9" cannot be reached from the list.
        If ImaLicencuLomPoslova() Then
            rowNew = dtOpcije.NewRow
            rowNew("ID") = 9
            rowNew("Naziv") = "Import GS Zamjenske grupe"
            dtOpcije.Rows.Add(rowNew)
        End If

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 10
        rowNew("Naziv") = "Import artikala iz DBF baze"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 11
        ' IDs 11 and 20 are visual separators; choosing one hits an empty Case and only clears the
        ' combo.
        rowNew("Naziv") = "────────────────────"
        dtOpcije.Rows.Add(rowNew)


        rowNew = dtOpcije.NewRow
        rowNew("ID") = 12
        rowNew("Naziv") = "Import .sif (Append)"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 13
        rowNew("Naziv") = "Export TEKDOK (Excel)"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 14
        rowNew("Naziv") = "Export TEKDOK (CSV)"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 15
        rowNew("Naziv") = "Prevedi Naziv"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 16
        rowNew("Naziv") = "Prevedi Opis"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 17
        rowNew("Naziv") = "Barcode Manager"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 18
        rowNew("Naziv") = "Import Excel..."
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 19
        rowNew("Naziv") = "Export Excel..."
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 20
        rowNew("Naziv") = "────────────────────"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 21
        rowNew("Naziv") = "Omogući Multi-Select"
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 22
        rowNew("Naziv") = "De-Aktiviraj selektirane artikle..."
        dtOpcije.Rows.Add(rowNew)

        rowNew = dtOpcije.NewRow
        rowNew("ID") = 23
        rowNew("Naziv") = LR(3367) 'Kanali prodaje 
        dtOpcije.Rows.Add(rowNew)

        ' With ValueMember set to ID, EditValue holds the ID rather than the caption.
        cboOpcije.Properties.DataSource = dtOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        ' Only Naziv is added as a visible column, so the ID stays hidden in the drop-down.
        Dim cliNaziv As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(cliNaziv)

    End Sub
    ''' <summary>
    ''' Runs on every value change, including the reset to Nothing at the end of this handler; the
    ''' Nothing check keeps that reset from dispatching again.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged

        ' Keeps the handler from dispatching while isLoading is True.
        If isLoading Then Exit Sub

        Dim myEditValue As Object = cboOpcije.EditValue

        If myEditValue Is Nothing Then Exit Sub

        Select Case myEditValue.ToString

            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                ' Opens the column chooser beside the grid: X = grid width + form left, Y = form
                ' top + grid top + 300.
                GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
            Case "3"
                ' Clears both the stored myFilter and the view's RowFilter so they stay in step,
                ' then ButtonsEnabled recalculates the buttons for the unfiltered view.
                myFilter = ""
                dvMain.RowFilter = myFilter
                ButtonsEnabled()

            Case "4"
                ' Needs a nonzero Sistemski right for the current firm; Exit Select still reaches
                ' the combo reset below.
                If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719))
                    Exit Select
                End If

                If SaveFD.ShowDialog = Windows.Forms.DialogResult.OK Then

                    Dim myFile As String = SaveFD.FileName
                    ' Queues a cache reload in mode 1 and writes the cache with its schema, so the
                    ' import branches can read the file back with DataSet.ReadXml.
                    Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 1)
                    classArtikal.cacheArtikli.WriteXml(myFile, XmlWriteMode.WriteSchema)

                End If

            Case "5"

                ' Asks for confirmation only when the cache already has rows; a NO answer leaves
                ' through Exit Sub, so the combo is not reset in that case.
                If classArtikal.cacheArtikli.Rows.Count > 0 Then
                    ShowYesNo(LR(955), , "lorneTra EDI")
                    If gYesNo = ENUM_YES_NO.NO Then Exit Sub
                End If

                Dim filename As String
                Dim readALL As String = String.Empty

                OpenFD.DefaultExt = "sif"
                OpenFD.FileName = "Artikli.sif"
                OpenFD.Filter = "SIF Files (*.sif)|*.sif"
                OpenFD.FilterIndex = 1
                If OpenFD.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Select
                filename = OpenFD.FileName

                Dim ds As New DataSet("Artikli")
                Dim uspjeh As Boolean = False
                SetHourGlass(True)

                ' WCF client for the CloudDocumentManager service, using the global auto-login
                ' user name and password and an endpoint address resolved at run time.
                Dim v As New CloudDocumentManagerClient

                v.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                v.ClientCredentials.UserName.Password = gAutoLoginPassword
                v.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))

                Try

                    ds.ReadXml(filename)
                    ' Sends the firm GUID, the constant 3 and the whole DataSet. A non-empty
                    ' returned string is shown as a warning, and an empty one counts as success.
                    readALL = v.Import_Sifrarnik(gFirmaGUID, 3, ds, False)
                    v.Close()

                    If Len(readALL) > 0 Then
                        WarningMessage(readALL)
                    Else
                        ' On success the handler waits 750 ms, queues a cache reload in mode 1 and
                        ' sets uspjeh, so the confirmation appears only after the hourglass is
                        ' off.
                        Threading.Thread.Sleep(750)
                        Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 1)
                        uspjeh = True
                    End If

                Catch ex As Exception
                    ' Abort is used instead of Close because a faulted WCF channel cannot be
                    ' closed cleanly; the Finally block disposes the DataSet on both paths.
                    v.Abort()
                    WarningMessage(ex.Message)

                Finally
                    ds.Dispose()
                End Try

                SetHourGlass(False)
                If uspjeh Then OKMessage("Novi šifrarnik uspješno importovan !")

            Case "6"
                ' Queues mode 2 for Sync and mode 1 for Refresh; PopulateGrid then runs at once on
                ' the UI thread without waiting for the queued work.
                Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 2)
                PopulateGrid()
            Case "7"
                Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 1)
                PopulateGrid()
            Case "8"
                Oboji_BezPrometa()

            Case "9"

                ' Centres gcImport over the grid with integer division. For example, grid Top 100,
                ' Height 600 and panel Height 200 give 100 + 300 - 100 = 300.
                Dim iTop As Integer = GControl.Top + GControl.Height \ 2 - gcImport.Height \ 2
                Dim iLeft As Integer = GControl.Left + GControl.Width \ 2 - gcImport.Width \ 2

                gcImport.Location = New Point(iLeft, iTop)

                ' lblCodeImport.Text carries the import kind: "0" here and "1" in Case "10". This
                ' branch also shows chkHeader, which Case "10" hides.
                lblCodeImport.Text = "0"

                chkHeader.Visible = True
                btnBrowse.Visible = True
                txtDatoteka.Visible = True
                cboAce.Visible = False
                lblOdabirDatoteke.Text = LR(2078)

                gcImport.Visible = True

            Case "10"

                Dim iTop As Integer = GControl.Top + GControl.Height \ 2 - gcImport.Height \ 2
                Dim iLeft As Integer = GControl.Left + GControl.Width \ 2 - gcImport.Width \ 2

                gcImport.Location = New Point(iLeft, iTop)

                lblCodeImport.Text = "1"
                chkHeader.Visible = False
                btnBrowse.Visible = True
                txtDatoteka.Visible = True
                cboAce.Visible = False
                lblOdabirDatoteke.Text = LR(2078)

                gcImport.Visible = True

            Case "11"
                ' ovo je separator
            Case "12"
                ' Follows the same flow as Case "5", but calls Import_Sifrarnik_Append and asks no
                ' confirmation when the cache already has rows.
                Dim filename As String
                Dim readALL As String = String.Empty

                OpenFD.DefaultExt = "sif"
                OpenFD.FileName = "Artikli.sif"
                OpenFD.Filter = "SIF Files (*.sif)|*.sif"
                OpenFD.FilterIndex = 1
                If OpenFD.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Select
                filename = OpenFD.FileName

                Dim ds As New DataSet("Artikli")
                Dim uspjeh As Boolean = False
                SetHourGlass(True)

                Dim v As New CloudDocumentManagerClient

                v.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                v.ClientCredentials.UserName.Password = gAutoLoginPassword
                v.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))

                Try

                    ds.ReadXml(filename)
                    readALL = v.Import_Sifrarnik_Append(gFirmaGUID, 3, ds, False)
                    v.Close()

                    If Len(readALL) > 0 Then
                        WarningMessage(readALL)
                    Else
                        Threading.Thread.Sleep(750)
                        Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 1)
                        uspjeh = True
                    End If

                Catch ex As Exception
                    v.Abort()
                    WarningMessage(ex.Message)

                Finally
                    ds.Dispose()
                End Try


                SetHourGlass(False)
                If uspjeh Then OKMessage("Novi šifrarnik uspješno importovan !")

            Case "13"

                If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719))
                    Exit Select
                End If

                SetHourGlass(True)
                ' Repaints the form so the hourglass shows before the copy and filtering start.
                Refresh()

                Dim xDT As New DataTable

                ' Works on a copy so that removing and renaming columns never changes the shared
                ' cache. PrimaryKey is cleared because a column that is part of the key cannot be
                ' removed.
                xDT = classArtikal.cacheArtikli.Copy

                xDT.PrimaryKey = Nothing

                ' The licence decides which column becomes HARTNR: ART_MARKA with the licence,
                ' ART_SIFRA without it. Both paths map ART_PROIZVID to SUPPLIERNR and ART_TEKDOK
                ' to EARTNR.
                If ImaLicencuSofaMM() Then

                    ' Walks from the last column down, so each RemoveAt does not shift the indexes
                    ' still to be visited.
                    For i As Integer = xDT.Columns.Count - 1 To 0 Step -1

                        Select Case xDT.Columns(i).ColumnName
                            Case "ART_MARKA", "ART_PROIZVID", "ART_TEKDOK"
                            Case Else
                                xDT.Columns.RemoveAt(i)
                        End Select
                    Next

                    xDT.AcceptChanges()

                    ' The renames need all three source columns; a missing name makes the indexer
                    ' return Nothing, and the assignment then throws.
                    xDT.Columns("ART_MARKA").ColumnName = "HARTNR"
                    xDT.Columns("ART_PROIZVID").ColumnName = "SUPPLIERNR"
                    xDT.Columns("ART_TEKDOK").ColumnName = "EARTNR"

                Else

                    For i As Integer = xDT.Columns.Count - 1 To 0 Step -1

                        Select Case xDT.Columns(i).ColumnName
                            Case "ART_SIFRA", "ART_PROIZVID", "ART_TEKDOK"
                            Case Else
                                xDT.Columns.RemoveAt(i)
                        End Select
                    Next

                    xDT.AcceptChanges()

                    xDT.Columns("ART_SIFRA").ColumnName = "HARTNR"
                    xDT.Columns("ART_PROIZVID").ColumnName = "SUPPLIERNR"
                    xDT.Columns("ART_TEKDOK").ColumnName = "EARTNR"

                End If

                xDT.AcceptChanges()

                ' Removes every row in which any of the three values is empty, walking backwards
                ' for the same index reason. For example, a row with only EARTNR empty is dropped.
                For i As Integer = xDT.Rows.Count - 1 To 0 Step -1

                    If NullToPrazno(xDT.Rows(i).Item("EARTNR")) = "" OrElse
                        NullToPrazno(xDT.Rows(i).Item("SUPPLIERNR")) = "" OrElse
                        NullToPrazno(xDT.Rows(i).Item("HARTNR")) = "" Then

                        xDT.Rows.RemoveAt(i)

                    End If
                Next

                xDT.AcceptChanges()

                SetHourGlass(False)

                ' ExportToExcelForm receives the table, a base file name and the xlsx format.
                ' Using disposes the form, and then the table is cleared and disposed.
                Using eeTT As New ExportToExcelForm()
                    eeTT.myFileName = "Export_tekDOK"
                    eeTT.inDT = xDT
                    eeTT.myFormat = "xlsx"
                    eeTT.ShowDialog()

                End Using ' eeTT

                xDT.Clear()
                xDT.Dispose()


            Case "14"

                If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719))
                    Exit Select
                End If

                ' Unlike the Excel export, HARTNR always comes from ART_SIFRA, and only EARTNR and
                ' SUPPLIERNR must be non-empty, so rows with an empty HARTNR are still written.
                Dim xDT As New DataTable

                xDT = classArtikal.cacheArtikli.Copy

                For i As Integer = xDT.Columns.Count - 1 To 0 Step -1

                    Select Case xDT.Columns(i).ColumnName
                        Case "ART_SIFRA", "ART_PROIZVID", "ART_TEKDOK"
                        Case Else
                            xDT.Columns.RemoveAt(i)
                    End Select
                Next

                xDT.AcceptChanges()

                xDT.Columns("ART_SIFRA").ColumnName = "HARTNR"
                xDT.Columns("ART_PROIZVID").ColumnName = "SUPPLIERNR"
                xDT.Columns("ART_TEKDOK").ColumnName = "EARTNR"

                xDT.AcceptChanges()

                For i As Integer = xDT.Rows.Count - 1 To 0 Step -1

                    If NullToPrazno(xDT.Rows(i).Item("EARTNR")) = "" OrElse
                        NullToPrazno(xDT.Rows(i).Item("SUPPLIERNR")) = "" Then

                        xDT.Rows.RemoveAt(i)

                    End If
                Next

                xDT.AcceptChanges()

                Dim csv As New StringBuilder
                Dim csvLine As String = ""

                '-- add a header to your csv file --
                csv.AppendLine("HARTNR;SUPPLIERNR;EARTNR")

                ' Each line joins the row's cells in column order with semicolons, and every cell
                ' first passes through OcistiZaCSVFajl.
                For i As Integer = 0 To xDT.Rows.Count - 1
                    csvLine = ""
                    For j As Integer = 0 To xDT.Columns.Count - 1

                        If csvLine = "" Then
                            csvLine = OcistiZaCSVFajl(xDT.Rows(i)(j))
                        Else
                            csvLine = csvLine & ";" & OcistiZaCSVFajl(xDT.Rows(i)(j))
                        End If

                    Next

                    '-- add data lines --
                    csv.AppendLine(csvLine)
                Next

                SaveFD.DefaultExt = "CSV"
                SaveFD.Filter = "CSV Files (*.CSV)|*.CSV"
                SaveFD.Title = "Save CSV File"
                SaveFD.AddExtension = True
                SaveFD.OverwritePrompt = True
                SaveFD.FileName = "Export_Tekdok.csv"

                If SaveFD.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Select

                ' Written as UTF-8 so non-ASCII characters are kept. The CSV text is built before
                ' the dialog opens, so cancelling discards it.
                File.WriteAllText(SaveFD.FileName, csv.ToString, Encoding.UTF8)

                MsgBox("GOTOVO!")


            Case "15"

                Dim MyFrm As New PrijevodForm

                If MyFrm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    ' A cache reload and grid repopulation happen only when the translation form
                    ' returns OK.
                    Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 1)
                    PopulateGrid()
                End If

                MyFrm.Dispose()

            Case "16"

                ' Same flow as Case "15", except that Vrsta is set to 1 on the form.
                Dim MyFrm As New PrijevodForm() With {.Vrsta = 1}

                If MyFrm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 1)
                    PopulateGrid()
                End If

                MyFrm.Dispose()


            Case "17"

                ' BarCodeManager opens modeless as an MDI child of this form's parent, with this
                ' form as its owner, so the handler does not wait for it.
                Dim frmBM As New BarCodeManager With
                   {
                       .Owner = Me,
                       .MdiParent = Me.MdiParent
                   }

                frmBM.Show()


            Case "18"
                Import_Excel_Novi()

            Case "19"

                If GetUser.UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719))
                    Exit Select
                End If

                Export_Excel_Novi()

            Case "20"
                ' ovo je separator
            Case "21"

                ' Turns on whole-row multi-selection for the grid; nothing in this handler turns
                ' it back off.
                GView.OptionsSelection.MultiSelect = True
                GView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect


            Case "22"

                DeaktivirajSelektirane()

            Case "23"

                Kanali_Prodaje()


            Case Else

        End Select

        ' Clearing the value lets the same option be chosen again; the change event this raises is
        ' ignored by the Nothing check.
        cboOpcije.EditValue = Nothing

    End Sub
    ''' <summary>
    ''' Shows KanaliForm modally with myTip set to 0, and disposes it when it closes.
    ''' </summary>
    Private Sub Kanali_Prodaje()
        Using ff As New KanaliForm

            ff.myTip = 0
            ff.ShowDialog(Me)

        End Using

    End Sub

End Class
