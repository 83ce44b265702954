' Fills the fiscalization form's entry fields and status list, resolves a typed partner code to
' its name and location, and runs the grid's context-menu actions. A partner code that
' classPartneri cannot resolve opens PartneriForm modally, and that form hands the chosen code and
' name back through PartnerCallback. Context-menu items read cells of the focused GView row to
' open CRM forms, a card report or contract folders on drive Z, or to copy a value and filter the
' grid by it. CRMSingle forms opened here call RefreshCallBack, which reloads the
' technical-service cells of whichever row has focus when the callback runs.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI

Imports System.ServiceModel
Imports System.IO

Partial Public Class FiskalizacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets every entry field. Status goes back to "FISKALIZOVAN", which is the VM value of the
    ''' first row that PopulateCboStatus adds, so the lookup shows it as selected.
    ''' </summary>
    Private Sub ClearFields()
        txtPartner.Text = ""
        lbnPartner.Text = ""
        txtIBFU.Text = ""
        txtMjesto.Text = ""
        txtUgovor.Text = ""

        deDatumFiskalizacije.EditValue = Nothing
        deDatumDefiskalizacije.EditValue = Nothing
        cboStatus.EditValue = "FISKALIZOVAN"
        txtNapomena.Text = ""
        txtRBRP.Text = ""

        txtServisNapomena.Text = ""
        deServisDatum.EditValue = Nothing
        txtPrioritet.Text = ""
    End Sub

    ''' <summary>
    ''' Builds a fixed four-row table of statuses whose value and display text are identical, so the
    ''' stored EditValue equals the visible label. Each call adds one more DM column to the
    ''' dropdown.
    ''' </summary>
    Private Sub PopulateCboStatus()

        Dim dtResults As New DataTable

        dtResults.Columns.Add("VM", GetType(System.String))
        dtResults.Columns.Add("DM", GetType(System.String))

        Dim dr As DataRow
        dr = dtResults.NewRow
        dr("VM") = "FISKALIZOVAN"
        dr("DM") = "FISKALIZOVAN"
        dtResults.Rows.Add(dr)

        dr = dtResults.NewRow
        dr("VM") = "DE-FISKALIZOVAN"
        dr("DM") = "DE-FISKALIZOVAN"
        dtResults.Rows.Add(dr)

        dr = dtResults.NewRow
        dr("VM") = "PROSLIJEĐEN >"
        dr("DM") = "PROSLIJEĐEN >"
        dtResults.Rows.Add(dr)

        dr = dtResults.NewRow
        dr("VM") = "LIMBO #"
        dr("DM") = "LIMBO #"
        dtResults.Rows.Add(dr)

        ' The lookup is bound to a copy of the table, not to the table itself.
        cboStatus.Properties.DataSource = dtResults.Copy
        cboStatus.Properties.ValueMember = "VM"
        cboStatus.Properties.DisplayMember = "DM"
        Dim c As LookUpColumnInfo = New LookUpColumnInfo("DM", "DM", 100)
        cboStatus.Properties.Columns.Add(c)
    End Sub
    ''' <summary>
    ''' When the partner box loses focus, non-empty text is looked up through classPartneri. A
    ''' non-empty Naziv means the code exists: its name goes to the label, and street plus city fill
    ''' the location only if that is still empty. Otherwise the partner picker opens modally,
    ''' preloaded with the typed text. Leaving the box empty just clears the label.
    ''' </summary>
    Private Sub txtPartner_LostFocus(sender As Object, e As EventArgs) Handles txtPartner.LostFocus
        Dim partnerEdit As TextEdit = CType(sender, TextEdit)
        If partnerEdit.Text <> "" Then
            Dim clsPartner As New classPartneri(partnerEdit.Text)
            If clsPartner.Naziv <> "" Then
                lbnPartner.Text = clsPartner.Naziv
                If txtMjesto.Text = "" Then
                    txtMjesto.Text = clsPartner.Ulica & " " & clsPartner.GradIme
                End If
            Else
                Dim myPartnerForm As New PartneriForm(1)
                ' A leading minus switches the picker to a search by name, so "-Market" is treated
                ' as part of a name rather than as a code.
                If partnerEdit.Text.startswith("-") Then
                    myPartnerForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                myPartnerForm.SetPartnerCallBack = AddressOf PartnerCallback
                myPartnerForm.PosiljalacVrijednost = partnerEdit.Text
                ' Any result other than OK clears both code and label. On OK the fields keep
                ' whatever PartnerCallback wrote into them.
                If myPartnerForm.ShowDialog(Me) <> DialogResult.OK Then
                    partnerEdit.Text = ""
                    lbnPartner.Text = ""
                End If
                myPartnerForm.Close()
            End If
            clsPartner.Dispose()
        Else
            lbnPartner.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Receives the code and name chosen in PartneriForm. The partner is loaded again by the new
    ''' code only to fill an empty location with street and city.
    ''' </summary>
    Private Sub PartnerCallback(ByVal novaSifra As String, ByVal noviNaziv As String)
        txtPartner.Text = novaSifra
        lbnPartner.Text = noviNaziv
        If txtMjesto.Text = "" Then
            Dim clsPartner As New classPartneri(txtPartner.Text)
            txtMjesto.Text = clsPartner.Ulica & " " & clsPartner.GradIme
            clsPartner.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Opens the CRM overview, without blocking, for the focused row's partner. A blank or
    ''' whitespace-only partner does nothing. The wait cursor is switched on before the form is
    ''' created.
    ''' </summary>
    Private Sub cm_CRM_Click(sender As Object, e As EventArgs) Handles cm_CRM.Click
        Dim myValue As String
        myValue = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER)).Trim
        If myValue <> "" Then
            SetHourGlass(True)
            Dim myform As New CRMForm
            myform.MyPartnerProsljedjeni = myValue
            myform.Owner = Me
            myform.Show()
        End If

    End Sub

    ''' <summary>
    ''' Opens CRMSingle in new-record mode (ID -1, product type), prefilled with the focused row's
    ''' partner, its IBFU as serial number and its current technical status. It opens even when
    ''' those cells are empty. RefreshCallBack lets the form update this row afterwards.
    ''' </summary>
    Private Sub cm_NoviTehnicki_Click(sender As Object, e As EventArgs) Handles cm_NoviTehnicki.Click
        Dim trenutniStatus As String
        trenutniStatus = NullToPrazno(GView.GetFocusedRowCellValue(colTEH_STATUS))

        Dim myform As New CRMSingle
        myform.myTip = CRMSingle.enTip.Proizvodi
        myform.myIsNew = True
        myform.myIsCopy = False
        myform.myID = -1
        myform.myUserID = New Guid(GetUser.UserID)
        myform.myPartner = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER))
        myform.SetCallBack = AddressOf RefreshCallBack
        myform.mySerBr = NullToPrazno(GView.GetFocusedRowCellValue(colIBFU))
        myform.myIsPozivIzFiskalizacije = True
        myform.myTPStaus = trenutniStatus
        myform.Owner = Me
        myform.Show()

    End Sub

    ''' <summary>
    ''' Same setup as the new-record action, but it edits an existing record. It runs only when the
    ''' row's TEH_ID is above zero, and NullToNula turns a missing ID into 0, so rows without a
    ''' technical record do nothing.
    ''' </summary>
    Private Sub cm_IzmjeniCRM_Click(sender As Object, e As EventArgs) Handles cm_IzmjeniCRM.Click
        Dim crmID As Integer = 0
        crmID = NullToNula(GView.GetFocusedRowCellValue(colTEH_ID))
        If crmID > 0 Then
            Dim trenutniStatus As String
            trenutniStatus = NullToPrazno(GView.GetFocusedRowCellValue(colTEH_STATUS))
            Dim myform As New CRMSingle
            myform.myTip = CRMSingle.enTip.Proizvodi
            myform.myIsNew = False
            myform.myIsCopy = False
            myform.myID = crmID
            myform.myUserID = New Guid(GetUser.UserID)
            myform.myPartner = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER))
            myform.SetCallBack = AddressOf RefreshCallBack
            myform.mySerBr = NullToPrazno(GView.GetFocusedRowCellValue(colIBFU))
            myform.myIsPozivIzFiskalizacije = True
            myform.myTPStaus = trenutniStatus
            myform.Owner = Me
            myform.Show()
        End If
    End Sub

    ''' <summary>
    ''' Given to CRMSingle forms as their callback, so that a saved change shows up in the grid row.
    ''' </summary>
    Private Sub RefreshCallBack()
        PopulateCurrentRow()
    End Sub

    ''' <summary>
    ''' Asks the CloudAlati service for the focused row's technical data, passing the firm GUID and
    ''' the row's ID. The service reports problems in the ByRef text. Either that text or an
    ''' exception shows a warning and leaves the row unchanged. On success, six TEH_ cells are
    ''' copied from the first result row into the focused row.
    ''' </summary>
    Private Sub PopulateCurrentRow()
        Dim myDTResults As New DataSet
        Dim LocBLClient As New CloudAlati.CloudAlatiClient
        LocBLClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        LocBLClient.ClientCredentials.UserName.Password = gAutoLoginPassword

        ' The endpoint address is looked up at run time by the service name rather than taken from
        ' configuration.
        LocBLClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim myLocResults As String = String.Empty
        Dim myID As Integer
        ' The ID comes from the row that has focus now, not from the row the CRM form was opened
        ' for.
        myID = GView.GetFocusedRowCellValue(colID)

        Try
            myDTResults = LocBLClient.Fiskalizacija_PopulateCurrentRow(gFirmaGUID, myID, myLocResults)
            If myLocResults <> "" Then
                WarningMessage(myLocResults)
                Exit Sub
            End If

        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            ' Finally closes the client (aborts it when faulted) on every path, including both Exit
            ' Sub branches above.
            If LocBLClient.State = System.ServiceModel.CommunicationState.Faulted Then
                LocBLClient.Abort()
            Else
                LocBLClient.Close()
            End If
        End Try

        ' An empty result table throws here, outside the Try, so only the service's error text or
        ' a failed call is reported as a warning.
        GView.SetRowCellValue(GView.FocusedRowHandle, colTEH_DP, myDTResults.Tables(0).Rows(0)("TEH_DP"))
        GView.SetRowCellValue(GView.FocusedRowHandle, colTEH_DANI, myDTResults.Tables(0).Rows(0)("TEH_DANI"))
        GView.SetRowCellValue(GView.FocusedRowHandle, colTEH_STATUS, myDTResults.Tables(0).Rows(0)("TEH_STATUS"))
        GView.SetRowCellValue(GView.FocusedRowHandle, colTEH_DATUM, myDTResults.Tables(0).Rows(0)("TEH_DATUM"))
        GView.SetRowCellValue(GView.FocusedRowHandle, colTEH_BOJA, myDTResults.Tables(0).Rows(0)("TEH_BOJA"))
        GView.SetRowCellValue(GView.FocusedRowHandle, colTEH_ID, myDTResults.Tables(0).Rows(0)("TEH_ID"))

        GView.RefreshData()

        ' The data set is disposed only after all six values are copied into the grid.
        myDTResults.Dispose()

    End Sub


    ''' <summary>
    ''' Shows the partner's customer card report from January 1 of the previous calendar year, built
    ''' as the current year minus one followed by "-01-01". The row's P_NAZIV is passed as the
    ''' document argument. A blank partner does nothing.
    ''' </summary>
    Private Sub cm_Kartica_Click(sender As Object, e As EventArgs) Handles cm_Kartica.Click
        Dim myValue As String
        myValue = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER)).Trim
        If myValue <> "" Then
            Dim myOd As Date = CDate((Year(Now) - 1).ToString & "-01-01")
            Dim myDokument As String
            myDokument = NullToPrazno(GView.GetFocusedRowCellValue(colP_NAZIV)).Trim
            Dim myFirma As String
            myFirma = GetFirma.DomVal

            Dim nReport As XtraReport = New KarticaReport("Kupci", myValue, myOd, myDokument, myFirma,
                                                          False, False, Nothing, 0, False, False, False, 0)

            ' The ribbon preview does not block the form and is brought to the front so it is not
            ' hidden behind it.
            Dim printTool As ReportPrintTool = New ReportPrintTool(nReport, False)
            printTool.ShowRibbonPreview()
            printTool.PreviewRibbonForm.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Copies the row's IBFU to the clipboard, then clears every column filter and writes the value
    ''' into the auto-filter row. The grid is then filtered by that value alone. The column is
    ''' addressed by its field name string.
    ''' </summary>
    Private Sub cm_copyIBFU_Click(sender As Object, e As EventArgs) Handles cm_copyIBFU.Click
        Dim myValue As String = ""
        myValue = NullToPrazno(GView.GetFocusedRowCellValue(colIBFU))
        If myValue <> "" Then
            Clipboard.SetText(myValue)
            GView.ClearColumnsFilter()
            GView.SetRowCellValue(DevExpress.XtraGrid.GridControl.AutoFilterRowHandle, "IBFU", myValue)
        End If
    End Sub

    ''' <summary>
    ''' Same copy-and-filter pattern as IBFU, applied to the PARTNER field.
    ''' </summary>
    Private Sub cm_copyPARTNER_Click(sender As Object, e As EventArgs) Handles cm_copyPARTNER.Click
        Dim myValue As String = ""
        myValue = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER))
        If myValue <> "" Then
            Clipboard.SetText(myValue)
            GView.ClearColumnsFilter()
            GView.SetRowCellValue(DevExpress.XtraGrid.GridControl.AutoFilterRowHandle, "PARTNER", myValue)
        End If
    End Sub

    ''' <summary>
    ''' Same copy-and-filter pattern as IBFU, applied to the UGOVOR field.
    ''' </summary>
    Private Sub cm_copyUGOVOR_Click(sender As Object, e As EventArgs) Handles cm_copyUGOVOR.Click
        Dim myValue As String = ""
        myValue = NullToPrazno(GView.GetFocusedRowCellValue(colUGOVOR))
        If myValue <> "" Then
            Clipboard.SetText(myValue)
            GView.ClearColumnsFilter()
            GView.SetRowCellValue(DevExpress.XtraGrid.GridControl.AutoFilterRowHandle, "UGOVOR", myValue)
        End If
    End Sub

    Private Sub cm_Folder_Click(sender As Object, e As EventArgs) Handles cm_Folder.Click
        Dim myValue As String = ""

        myValue = NullToPrazno(GView.GetFocusedRowCellValue(colUGOVOR))
        ' The first character of the contract number is dropped, and folders are matched on the
        ' rest. An empty value opens nothing.
        If myValue = "" Then Exit Sub
        myValue = myValue.Substring(1)

        Dim myPath As String = "Z:\AA-Fiskalizacija 2010\Ugovori po klijentima II krug\Sarajevo\"
        Try

            ' For the contract value "X57", the search is for "57": folders "57" and "57 Name"
            ' match, but "571" does not.
            Dim di As New IO.DirectoryInfo(myPath)
            Dim dra As IO.DirectoryInfo
            Dim diar1 As IO.DirectoryInfo() = di.GetDirectories

            For Each dra In diar1
                ' The first folder whose name is the value or starts with it followed by a space
                ' wins. If none match, myValue keeps the bare number, the path below will not
                ' exist, and the message is shown.
                If dra.Name = myValue OrElse dra.Name.StartsWith(myValue & " ") Then
                    myValue = dra.Name
                    Exit For
                End If
            Next
        Catch
            ' If the base folder cannot be listed, the value is emptied, so the base folder itself
            ' is opened instead.
            myValue = ""
        End Try

        Try
            ' Any failure to open the path through the shell shows the same message, whatever its
            ' cause.
            System.Diagnostics.Process.Start(myPath & myValue)
        Catch
            MsgBox("Nije moguće otvoriti Folder ZIF. Ova opcija je dostupna samo na lokalnoj mreži, Zajedničko folder nije ispravno mapiran (Z) ili predmet nema ispravno ili otvoren folder.")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the contract's folder in the termination tree. Unlike cm_Folder, it keeps the full
    ''' contract value and matches on a bare prefix.
    ''' </summary>
    Private Sub cm_FolderOtkaz_Click(sender As Object, e As EventArgs) Handles cm_FolderOtkaz.Click
        Dim myValue As String = ""

        myValue = NullToPrazno(GView.GetFocusedRowCellValue(colUGOVOR))
        If myValue = "" Then Exit Sub
        Dim myPath As String = "Z:\AA-Fiskalizacija 2010\Prekidi ugovora\"
        Try

            Dim di As New IO.DirectoryInfo(myPath)
            Dim dra As IO.DirectoryInfo
            Dim diar1 As IO.DirectoryInfo() = di.GetDirectories

            For Each dra In diar1
                ' A plain prefix match: "X57" also matches "X570 Name", and the first listed
                ' folder that matches wins.
                If dra.Name.StartsWith(myValue) Then
                    myValue = dra.Name
                    Exit For
                End If
            Next
        Catch
            ' A failed listing falls back to opening the base termination folder.
            myValue = ""
        End Try

        Try
            System.Diagnostics.Process.Start(myPath & myValue)
        Catch
            MsgBox("Nije moguće otvoriti Folder OTKAZ. Ova opcija je dostupna samo na lokalnoj mreži, Zajedničko folder nije ispravno mapiran (Z) ili predmet nema ispravno ili otvoren folder.")
        End Try

    End Sub

End Class
