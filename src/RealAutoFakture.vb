' Lets the user pick a property object and a set of billing types, preview the invoice lines a
' remote service calculates for a month and year, tick lines, and send the ticked lines back to
' the service to create invoices. Load fills captions, the object grid, the default month, year
' and date, any saved layout and the settings combo, while isLoading keeps the combo handler from
' acting. Preview (Kreiraj with True) binds the returned table to GVFakture and builds the
' check-mark selection once. Create (Kreiraj with False) needs that selection, copies the ticked
' rows into a dataset and calls the service. The group row handlers draw group summaries
' right-aligned in their own columns without covering the group text.
Imports LineWin
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Drawing
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class RealAutoFakture

    ''' <summary>
    ''' Created on the first successful preview and reused afterwards; create reads its
    ''' SelectedCount, so while it is still Nothing the count stays 0 and create stops with a
    ''' warning.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    ''' <summary>
    ''' Set once the check-mark selection exists, so later previews only rebind data and do not add
    ''' another check column.
    ''' </summary>
    Private postavioSelekt As Boolean
    ''' <summary>
    ''' Grid layout file in the user's documents folder, shared by LoadUserSettings,
    ''' SaveUserSettings and DeleteUserSettings; its presence also decides whether the saved window
    ''' size and position are applied.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_RealAutoFaktureForm_GV.xml"
    ''' <summary>
    ''' True from construction until the end of Load, so EditValueChanged on cboOpcije cannot save
    ''' or delete settings while the form is being filled.
    ''' </summary>
    Private isLoading As Boolean

    Public Sub New()

        ' Set before InitializeComponent so that events raised while designer properties are
        ' applied already see the loading state.
        isLoading = True
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        col_VPC.DisplayFormat.FormatString = "n" & gZ
        ' The quantity and price columns get separate numeric formats: "n" followed by gK or gZ,
        ' the number of decimals.
        col_Izlaz.DisplayFormat.FormatString = "n" & gK

    End Sub

    Private Sub RealAutoFakture_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles Me.Load

        ' The order matters: captions and data come first, LoadUserSettings restores the layout
        ' onto columns that already exist, and the combo is filled last, all while isLoading
        ' blocks its handler.
        isLoading = True
        Resursi()
        ' Reset on each load so the first preview creates the check-mark column for this form's
        ' grid.
        postavioSelekt = False
        PopulateGridObjekti()
        Defaults()
        ButtonsEnabled()
        LoadUserSettings()
        PopulateComboOpcije()
        isLoading = False

    End Sub

    'ok
    Private Sub Resursi()

        Text = LR(2699) 'Auto fakture
        lblMjesec.Text = LR(813) 'mjesec
        lblGodina.Text = LR(853) 'godina
        lblDatum.Text = LR(939) 'datum
        btnKreiraj.Text = LR(508, 0) 'kreiraj
        btnIzlaz.Text = LR(56, 1) 'izlaz
        cmdPreView.Text = LR(2860) 'preview

        col_ID.Caption = LR(369) 'id
        col_Naziv.Caption = LR(2693) 'objekt
        col_Skladiste.Caption = LR(1040) 'konto

        ' The two-letter prefixes shown here are the same codes Kreiraj puts into the type list it
        ' sends to the service.
        ceAll.Text = "AL" & " - " & LR(253) 'ceAll " - Sve"
        ceRent.Text = "RT" & " - " & LR(2858) 'ceRent "Rent Stanarina"
        ceIncomeRent.Text = "IR" & " - " & LR(2859) 'ceIncomeRent "Income Rent"
        ceCommonArea.Text = "CA" & " - " & LR(1284) 'ceCommonArea "Common area"
        ceElectricity.Text = "EL" & " - " & LR(549) 'ceElectricity "Electricity Struja"
        ceWater.Text = "WT" & " - " & LR(548) 'ceWater "Water - Toplota"
        ceGas.Text = "GS" & " - " & LR(550) 'ceGas "Gas - Proizvodi od plina"
        ceHotWater.Text = "HW" & " - " & LR(551) 'ceHotWater "Hot Water - Topla voda"
        ceHeating.Text = "HT" & " - " & LR(1245) 'ceHeating "Heating"
        ceCooling.Text = "CL" & " - " & LR(1246) 'ceCooling "Cooling"
        ceOil.Text = "OI" & " - " & LR(1247) 'ceOil "Oil Vlaga"
        ceOther.Text = "OS" & " - " & LR(525) 'ceOther "Other artikli"
        ceIPPrethodniMjesec.Text = LR(2863) 'prethodni mjesec (investicije)

        col_Partner.Caption = LR(524) 'partner
        col_Sifra.Caption = LR(181) 'sifra
        col_Izlaz.Caption = LR(929) 'izlaz
        col_VPC.Caption = LR(1995) 'vpc
        col_MPC.Caption = LR(1998) 'mpc
        col_VPV.Caption = LR(2031) 'vpv
        col_MPV.Caption = LR(2032) 'mpv
        col_DodatniOpis.Caption = LR(2849) 'dodatni opis

    End Sub
    Private Sub ButtonsEnabled()


    End Sub
    Private Sub Defaults()


        ' Month and year default to the current date, so a fresh form previews the current month.
        seMjesec.EditValue = Month(Now)
        seGodina.EditValue = Year(Now)
        deDatum.EditValue = FMDT(Now)

    End Sub
    Private Sub PopulateComboOpcije()

        ' Two fixed options: ID 0 saves the layout and window settings, ID 1 deletes the saved
        ' layout; the handler compares the selected value as text.
        Dim dtOpcije As New DataTable("Opcije")
        dtOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dRow As DataRow

        dRow = dtOpcije.NewRow
        dRow("ID") = 0
        dRow("Naziv") = LR(61)
        dtOpcije.Rows.Add(dRow)

        dRow = dtOpcije.NewRow
        dRow("ID") = 1
        dRow("Naziv") = LR(62)
        dtOpcije.Rows.Add(dRow)


        cboOpcije.Properties.DataSource = dtOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim colNaziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(colNaziv)

    End Sub
    Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged

        ' Skips changes raised while the form is still loading.
        If isLoading = True Then Exit Sub

        Dim myEditValueCbo As Object = cboOpcije.EditValue

        If myEditValueCbo IsNot Nothing Then

            Select Case myEditValueCbo.ToString

                Case "0"
                    SaveUserSettings()

                Case "1"
                    DeleteUserSettings()

            End Select

            ' Clearing the value lets the same option be picked again; this raises the event once
            ' more, but with Nothing it does nothing.
            cboOpcije.EditValue = Nothing

        End If
    End Sub


    Private Sub LoadUserSettings()

        ' Window size and position are restored only when the layout file exists, so after
        ' DeleteUserSettings the form opens with the designer defaults.
        If System.IO.File.Exists(putDoXML) = True Then
            ' ForceInitialize makes the grid create its columns before the layout is restored onto
            ' them.
            GCFakture.ForceInitialize()
            GVFakture.RestoreLayoutFromXml(putDoXML)

            Try
                ' Keys have the form "UserID|FormName|SettingName". A missing key or a failed
                ' conversion is swallowed and leaves the designer value in place.
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception

            End Try

        End If

    End Sub
    Private Sub SaveUserSettings()

        GVFakture.SaveLayoutToXml(putDoXML)

        Dim myNew As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myNew.SettingName = "Size"
        myNew.Value1 = Me.ClientSize.Width
        myNew.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(myNew, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        myNew = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myNew.SettingName = "Location"
        myNew.Value1 = Me.Location.X
        myNew.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(myNew, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        myNew = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myNew.SettingName = "StartUp"
        ' StartUp is saved as 0, which as a FormStartPosition is Manual, so on the next load the
        ' saved Location is used instead of an automatic position.
        myNew.Value1 = 0
        myNew.Value2 = 0
        GetUser.UserSettings.Save(myNew, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")


    End Sub
    ''' <summary>
    ''' Deletes only the grid layout file; the size, location and startup entries stay stored, but
    ''' LoadUserSettings ignores them once the file is gone. The form closes only when a file was
    ''' actually deleted.
    ''' </summary>
    Private Sub DeleteUserSettings()

        If System.IO.File.Exists(putDoXML) = True Then
            System.IO.File.Delete(putDoXML)
            Close()
        End If

    End Sub


    'ok
    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()

    End Sub
    'ok
    Private Sub btnKreiraj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKreiraj.Click
        ' Both buttons share Kreiraj; the flag chooses between a calculation preview and the real
        ' creation.
        SetHourGlass(True)
        Kreiraj(False)
        SetHourGlass(False)

    End Sub
    Private Sub cmdPreView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreView.Click
        SetHourGlass(True)
        Kreiraj(True)
        SetHourGlass(False)

    End Sub

    'ok
    Private Sub PopulateGridObjekti()
        ' Fills the object grid from the first table returned for an empty filter; Kreiraj later
        ' reads the object ID and store from the focused row of GridView1.
        GCObjekti.DataSource = classRealObjekti.PopulateGrid("").Tables(0)
    End Sub


    ''' <summary>
    ''' Builds a comma-separated type list from the checked boxes, reads the period and the focused
    ''' object, then either asks the service to calculate lines and shows them (isOnlyCheck True) or
    ''' sends the ticked preview lines to be created.
    ''' </summary>
    Private Sub Kreiraj(ByVal isOnlyCheck As Boolean)

        ' Codes are appended in a fixed order with commas only between them. For example, with
        ' Rent and Gas checked the list becomes "RT,GS"; with Electricity alone it is "EL".
        Dim sTipovi As String = ""

        If ceRent.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "RT"
            Else
                sTipovi = sTipovi & ",RT"
            End If
        End If

        If ceIncomeRent.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "IR"
            Else
                sTipovi = sTipovi & ",IR"
            End If
        End If

        If ceCommonArea.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "CA"
            Else
                sTipovi = sTipovi & ",CA"
            End If
        End If

        If ceElectricity.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "EL"
            Else
                sTipovi = sTipovi & ",EL"
            End If
        End If

        If ceWater.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "WT"
            Else
                sTipovi = sTipovi & ",WT"
            End If
        End If

        If ceGas.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "GS"
            Else
                sTipovi = sTipovi & ",GS"
            End If
        End If

        If ceHotWater.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "HW"
            Else
                sTipovi = sTipovi & ",HW"
            End If
        End If

        If ceHeating.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "HT"
            Else
                sTipovi = sTipovi & ",HT"
            End If
        End If

        If ceCooling.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "CL"
            Else
                sTipovi = sTipovi & ",CL"
            End If
        End If

        If ceOil.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "OI"
            Else
                sTipovi = sTipovi & ",OI"
            End If
        End If

        If ceOther.Checked = True Then
            If sTipovi = "" Then
                sTipovi = "OS"
            Else
                sTipovi = sTipovi & ",OS"
            End If
        End If

        ' With no type checked nothing is sent to the service. ceAll itself adds no code; it only
        ' ticks or clears the other boxes.
        If sTipovi = "" Then
            MsgBox(LR(1611)) 'odabrati stavke za kreiranje faktura!
            Exit Sub
        End If

        '------------------------------------------------------------

        Dim brojMjesec As Integer = CInt(seMjesec.EditValue)
        Dim brojGodina As Integer = CInt(seGodina.EditValue)
        ' Both values come from the focused row of GridView1 and become empty strings when the
        ' cell is null.
        Dim skladisteID As String = NullToPrazno(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, col_Skladiste))
        Dim objektID As String = NullToPrazno(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, col_ID))

        Dim vrstaSkladista As Short
        ' If the store is not found in the cached table, Find returns Nothing and reading Item
        ' throws; that case and any conversion failure fall back to store type 1.
        Try
            vrstaSkladista = classSklad.cacheSklad.Rows.Find(skladisteID).Item("SKL_VRSTA_SKLADISTA")
        Catch ex As Exception
            vrstaSkladista = 1
        End Try

        ' Creation works from what the last preview produced, so a preview must have built
        ' selektiranO and the user must have left at least one row ticked.
        If isOnlyCheck = False Then

            Dim iSelektirano As Integer
            If selektiranO IsNot Nothing Then
                iSelektirano = selektiranO.SelectedCount
            End If

            If iSelektirano = 0 Then
                WarningMessage(LR(175))
                Exit Sub
            End If

            ' Column names and types describe the dataset sent with the create call, one row for
            ' each ticked grid line, with header fields (RMZ_) and line fields (RMS_) side by
            ' side.
            Dim XMLDS As New DataSet("DS")
            Dim XMLDT As New DataTable("DT")
            XMLDT.Columns.Add("RMZ_PARTNER", GetType(String))
            XMLDT.Columns.Add("RMZ_OBRJED", GetType(String))
            XMLDT.Columns.Add("RMZ_NAPOMENA", GetType(String))
            XMLDT.Columns.Add("RMZ_REAL_UGOVORID", GetType(Integer))
            XMLDT.Columns.Add("RMS_SIFRA", GetType(String))
            XMLDT.Columns.Add("RMS_IZLAZ", GetType(Decimal))
            XMLDT.Columns.Add("RMS_VPC", GetType(Decimal))
            XMLDT.Columns.Add("RMS_POREZ", GetType(Decimal))
            XMLDT.Columns.Add("RMS_MPC", GetType(Decimal))
            XMLDT.Columns.Add("RMS_IZLAZVPV", GetType(Decimal))
            XMLDT.Columns.Add("RMS_IZLAZPOREZV", GetType(Decimal))
            XMLDT.Columns.Add("RMS_IZLAZMPV", GetType(Decimal))
            XMLDT.Columns.Add("RMS_DODATNIOPIS", GetType(String))
            XMLDT.Columns.Add("RMS_POS_PRINTORDER", GetType(Integer))

            Dim i As Integer
            ' Each row is tested through the check-mark column's value; rows whose value is
            ' Nothing or False are left out.
            For i = 0 To (GVFakture.RowCount - 1)

                Dim vSel As Object = GVFakture.GetRowCellValue(i, "CheckMarkSelection")
                If vSel IsNot Nothing Then
                    If CBool(vSel) = True Then

                        Dim XMLDR As DataRow = XMLDT.NewRow()

                        XMLDR("RMZ_PARTNER") = GVFakture.GetRowCellValue(i, col_Partner)
                        XMLDR("RMZ_OBRJED") = GVFakture.GetRowCellValue(i, col_ObrJed)
                        XMLDR("RMZ_NAPOMENA") = GVFakture.GetRowCellValue(i, col_Napomena)
                        XMLDR("RMZ_REAL_UGOVORID") = GVFakture.GetRowCellValue(i, col_Ugovorid)

                        XMLDR("RMS_SIFRA") = GVFakture.GetRowCellValue(i, col_Sifra)
                        XMLDR("RMS_IZLAZ") = GVFakture.GetRowCellValue(i, col_Izlaz)
                        XMLDR("RMS_VPC") = GVFakture.GetRowCellValue(i, col_VPC)
                        XMLDR("RMS_POREZ") = GVFakture.GetRowCellValue(i, col_Porez)
                        XMLDR("RMS_MPC") = GVFakture.GetRowCellValue(i, col_MPC)
                        XMLDR("RMS_IZLAZVPV") = GVFakture.GetRowCellValue(i, col_VPV)
                        XMLDR("RMS_IZLAZPOREZV") = GVFakture.GetRowCellValue(i, col_IzlazPorezV)
                        XMLDR("RMS_IZLAZMPV") = GVFakture.GetRowCellValue(i, col_MPV)
                        XMLDR("RMS_DODATNIOPIS") = GVFakture.GetRowCellValue(i, col_DodatniOpis)
                        XMLDR("RMS_POS_PRINTORDER") = GVFakture.GetRowCellValue(i, col_pos_printorder)

                        XMLDT.Rows.Add(XMLDR)

                    End If
                End If

            Next
            XMLDS.Tables.Add(XMLDT)

            ' AcceptChanges marks the collected rows as unchanged before they are sent.
            XMLDS.AcceptChanges()

            Dim dtNacinPlacanja As New DataTable("DTNP")
            ' The default payment method table depends on the store type found above, including
            ' the fallback value 1.
            dtNacinPlacanja = classNaciniPlacanja.VratiDefaultNacinPlacanja(vrstaSkladista)
            Dim ds As New DataSet("DSNP")
            ds.Tables.Add(dtNacinPlacanja)
            ds.AcceptChanges()

            Dim poruka As String = ""

            ' Credentials and endpoint come from global settings; the same setup is repeated in
            ' the preview branch.
            Dim F As New CloudRealEstate.CloudRealClient
            F.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            F.ClientCredentials.UserName.Password = gAutoLoginPassword
            F.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

            Dim failure As Boolean = False
            Try

                ' An empty or non-numeric store value fails the CShort conversion here, inside the
                ' Try, and is reported through GlobalServiceMessage.
                F.AutoFakture_Kreiraj(gFirmaGUID, objektID, CShort(skladisteID), brojMjesec, brojGodina, deDatum.EditValue, _
                                      vrstaSkladista, ds, gLanguage, sTipovi, XMLDS, poruka)
                F.Close()
                ' The flag is set only after the call and Close both succeed; if either throws,
                ' the Finally block aborts the client so the channel is not left open.
                failure = True
                ' A message starting with "ERROR" is shown and the form stays open; Finally still
                ' runs, but the flag is already True, so Abort is skipped.
                If poruka.StartsWith("ERROR") = True Then
                    MsgBox(poruka)
                    Exit Sub
                End If

            Catch ex As Exception
                GlobalServiceMessage("RealAutoFakture_Kreiraj", ex.Message)
                Exit Sub
            Finally
                If failure = False Then
                    F.Abort()
                End If
            End Try

            ds.Dispose()
            XMLDS.Dispose()

            ' izadji na kraju...
            Sviraj("STAVKA")
            ' On success the service message is shown after the title text, and the form closes.
            MsgBox(LR(2699) & " : " & poruka)

            Me.Close()

        Else

            Dim poruka As String = ""

            Dim F As New CloudRealEstate.CloudRealClient
            Dim ds As New DataSet
            F.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            F.ClientCredentials.UserName.Password = gAutoLoginPassword
            F.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

            Dim failure As Boolean = False
            Try

                ' The preview call also passes the previous-month option, which the create call
                ' does not send.
                ds = F.AutoFakture_Calculate(gFirmaGUID, objektID, CShort(skladisteID), brojMjesec, brojGodina, deDatum.EditValue, vrstaSkladista, _
                                         gLanguage, sTipovi, ceIPPrethodniMjesec.Checked, poruka)

                F.Close()
                failure = True
                ' A non-empty message without the "ERROR" prefix is only informational: it opens
                ' in MyNotePad and the returned lines are still bound.
                poruka = poruka.Trim
                If poruka <> "" Then
                    If poruka.StartsWith("ERROR") = True Then
                        MsgBox(poruka)
                        Exit Sub
                    Else
                        MyNotePad(poruka)
                    End If
                End If

            Catch ex As Exception
                GlobalServiceMessage("Global_RealAutoFakture_Kreiraj", ex.Message)
                Exit Sub
            Finally
                If failure = False Then
                    F.Abort()
                End If
            End Try

            Try
                ' An exception from here on, for example a result with no table, is caught below,
                ' where the grid is emptied and its ticks cleared before the error is shown.
                GCFakture.DataSource = ds.Tables(0)

                ' The check-mark column is added only on the first successful preview; later
                ' previews reuse it with the new data.
                If postavioSelekt = False Then
                    selektiranO = New GridCheckMarkSelection(GVFakture, False)
                    selektiranO.CheckMarkColumn.VisibleIndex = 0
                    selektiranO.CheckMarkColumn.Width = 30
                    selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
                    selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
                    selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False
                    selektiranO.CheckMarkColumn.OptionsFilter.ShowBlanksFilterItems = DevExpress.Utils.DefaultBoolean.False
                    postavioSelekt = True

                End If

                ' 1.01.2025 - default sve selektirani
                selektiranO.ClearSelection()
                Dim i As Integer

                Dim objTable As DataTable = DirectCast(GCFakture.DataSource, DataTable)
                ' Every row of the new table is ticked by index, so for a result of 12 rows,
                ' indexes 0 to 11 start selected and the user unticks what should not be created.
                For i = 0 To (objTable.Rows.Count - 1)
                    selektiranO.SelectRow(i, True)
                Next

                ds.Dispose()
            Catch ex As Exception
                If selektiranO IsNot Nothing Then
                    selektiranO.ClearSelection()
                End If
                GCFakture.DataSource = Nothing
                MsgBox(ex.Message)
            End Try


        End If


    End Sub

    ''' <summary>
    ''' Acts as a master switch: ticking it ticks all eleven type boxes, and unticking it clears all
    ''' of them, including any the user had set by hand.
    ''' </summary>
    Private Sub ceAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceAll.CheckedChanged
        If ceAll.Checked = True Then
            ceRent.Checked = True
            ceIncomeRent.Checked = True
            ceCommonArea.Checked = True
            ceElectricity.Checked = True
            ceWater.Checked = True
            ceGas.Checked = True
            ceHotWater.Checked = True
            ceHeating.Checked = True
            ceCooling.Checked = True
            ceOil.Checked = True
            ceOther.Checked = True
        Else
            ceRent.Checked = False
            ceIncomeRent.Checked = False
            ceCommonArea.Checked = False
            ceElectricity.Checked = False
            ceWater.Checked = False
            ceGas.Checked = False
            ceHotWater.Checked = False
            ceHeating.Checked = False
            ceCooling.Checked = False
            ceOil.Checked = False
            ceOther.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Takes over group row painting only when the view has group summaries to show; otherwise it
    ''' returns and the grid draws the row itself. Setting Handled stops the default drawing from
    ''' painting over this one.
    ''' </summary>
    Private Sub GVFakture_CustomDrawGroupRow(sender As Object, e As RowObjectCustomDrawEventArgs) Handles GVFakture.CustomDrawGroupRow
        If CType(e.Info, GridGroupRowInfo) Is Nothing Then Return
        Dim view As GridView = TryCast(sender, GridView)
        Dim items As ArrayList = ExtractSummaryItems(view)
        If items.Count = 0 Then Return
        DrawBackground(e, view)
        DrawSummaryValues(e, view, items)
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Keeps only group summary items with a real summary type, so items set to None do not count
    ''' when deciding whether to custom-draw.
    ''' </summary>
    Private Function ExtractSummaryItems(ByVal view As GridView) As ArrayList
        Dim result As New ArrayList()
        For Each si As GridSummaryItem In view.GroupSummary
            If TypeOf si Is GridGroupSummaryItem AndAlso si.SummaryType <> SummaryItemType.None Then
                result.Add(si)
            End If
        Next si
        Return result
    End Function
    ''' <summary>
    ''' Rebuilds the group text as "column caption: value", taking the grouped column for the row's
    ''' nesting level and the display text from a data row of that group, then paints the background
    ''' and the standard group row content.
    ''' </summary>
    Private Sub DrawBackground(ByVal e As RowObjectCustomDrawEventArgs, ByVal view As GridView)
        Dim painter As GridGroupRowPainter = TryCast(e.Painter, GridGroupRowPainter)
        Dim info As GridGroupRowInfo = TryCast(e.Info, GridGroupRowInfo)
        Dim level As Integer = view.GetRowLevel(e.RowHandle)
        Dim dataHandle As Integer = view.GetDataRowHandleByGroupRowHandle(e.RowHandle)
        info.GroupText = String.Format("{0}: {1}", view.GroupedColumns(level).Caption, view.GetRowCellDisplayText(dataHandle, view.GroupedColumns(level)))
        e.Appearance.DrawBackground(e.Cache, info.Bounds)
        painter.ElementsPainter.GroupRow.DrawObject(info)
    End Sub
    ''' <summary>
    ''' Each summary is drawn in the horizontal band of the column named by its FieldName; items
    ''' whose column is not found or has no bounds in the current view info are skipped.
    ''' </summary>
    Private Sub DrawSummaryValues(ByVal e As RowObjectCustomDrawEventArgs, ByVal view As GridView, ByVal items As ArrayList)
        Dim summaryValues As Hashtable = view.GetGroupSummaryValues(e.RowHandle)
        For Each si As GridGroupSummaryItem In items
            Dim r As Rectangle = GetColumnBounds(view, si)
            If Not r.IsEmpty Then
                Dim summaryText As String = si.GetDisplayText(summaryValues(si), False)
                r = CalcSummaryRect(summaryText, e, view.Columns(si.FieldName))
                e.Appearance.DrawString(e.Cache, summaryText, r)
            End If
        Next si
    End Sub
    Private Function GetColumnBounds(ByVal view As GridView, ByVal item As GridGroupSummaryItem) As Rectangle
        Dim column As GridColumn = view.Columns(item.FieldName)
        If column IsNot Nothing Then Return GetColumnBounds(column)
        Return Rectangle.Empty
    End Function
    ''' <summary>
    ''' Bounds come from the view's current layout, so a column that has no column info there gives
    ''' an empty rectangle.
    ''' </summary>
    Private Function GetColumnBounds(ByVal column As GridColumn) As Rectangle
        Dim info As GridColumnInfoArgs = (CType(column.View.GetViewInfo(), GridViewInfo)).ColumnsInfo(column)
        If info IsNot Nothing Then Return info.Bounds
        Return Rectangle.Empty
    End Function
    ''' <summary>
    ''' The text width is measured with one pixel of spare; the column band is narrowed to that
    ''' width from the left, given the group row's vertical position, and then cut back where it
    ''' would cover the group text.
    ''' </summary>
    Private Function CalcSummaryRect(ByVal text As String, ByVal e As RowObjectCustomDrawEventArgs, ByVal column As GridColumn) As Rectangle
        Dim size As SizeF = CType(DevExpress.Utils.Text.TextUtils.GetStringSize(e.Graphics, text, e.Appearance.Font), SizeF)
        Dim width As Integer = Convert.ToInt32(size.Width) + 1
        Dim result As Rectangle = GetColumnBounds(column)
        result = FixLeftEdge(width, result)
        result.Width = result.Width
        result.Y = e.Bounds.Y
        result.Height = e.Bounds.Height - 2
        Return PreventSummaryTextOverlapping(e, result)
    End Function

    ''' <summary>
    ''' Moves the left edge right so the text sits against the column's right side. For example, a
    ''' 100 px column and 40 px text give 100 - 40 - 2 = 58, so X moves right by 58 and the width
    ''' becomes 42. When the text is wider than the column less 2 px, nothing changes.
    ''' </summary>
    Private Function FixLeftEdge(ByVal width As Integer, ByVal result As Rectangle) As Rectangle
        Dim leftOverflow As Integer = result.Width - width - 2
        If leftOverflow > 0 Then
            result.X += leftOverflow
            result.Width -= leftOverflow
        End If
        Return result
    End Function

    ''' <summary>
    ''' Group text is taken to start 10 px right of the expand button. If it ends at 150 and the
    ''' summary rectangle spans 120 to 200, the rectangle becomes 150 to 200 (width 50). If the text
    ''' ends beyond 200, the width becomes 0 and the summary is not visible.
    ''' </summary>
    Private Function PreventSummaryTextOverlapping(ByVal e As RowObjectCustomDrawEventArgs, ByVal rect As Rectangle) As Rectangle
        Dim info As GridGroupRowInfo = CType(e.Info, GridGroupRowInfo)
        Dim textBegin As Integer = info.ButtonBounds.Right + 10
        Dim textWidth As Integer = DevExpress.Utils.Text.TextUtils.GetStringSize(e.Graphics, info.GroupText, e.Appearance.Font).Width
        Dim textRect As New Rectangle(textBegin, 0, textWidth, CType(e.Info, GridGroupRowInfo).Bounds.Height)
        If textRect.Right > rect.X Then
            If textRect.Right > rect.Right Then
                rect.Width = 0
            Else
                rect.Width -= (textRect.Right - rect.X)
                rect.X = textRect.Right
            End If
        End If
        Return rect
    End Function

    ''' <summary>
    ''' Holds five Decimal values in plain properties with no logic of their own.
    ''' </summary>
    Public Class clsStanje

        Private _Stanje1 As Decimal
        Private _Stanje2 As Decimal
        Private _Stanje3 As Decimal
        Private _Stanje4 As Decimal
        Private _Stanje5 As Decimal

        Public Sub New()
        End Sub

        Public Property Stanje1() As Decimal
            Get
                Return _Stanje1
            End Get
            Set(ByVal value As Decimal)
                _Stanje1 = value
            End Set
        End Property

        Public Property Stanje2() As Decimal
            Get
                Return _Stanje2
            End Get
            Set(ByVal value As Decimal)
                _Stanje2 = value
            End Set
        End Property

        Public Property Stanje3() As Decimal
            Get
                Return _Stanje3
            End Get
            Set(ByVal value As Decimal)
                _Stanje3 = value
            End Set
        End Property

        Public Property Stanje4() As Decimal
            Get
                Return _Stanje4
            End Get
            Set(ByVal value As Decimal)
                _Stanje4 = value
            End Set
        End Property

        Public Property Stanje5() As Decimal
            Get
                Return _Stanje5
            End Get
            Set(ByVal value As Decimal)
                _Stanje5 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Holds five Decimal values named Cijena and two named Vrijednost in plain properties with no
    ''' logic of their own.
    ''' </summary>
    Public Class clsCijene

        Private _Cijena1 As Decimal
        Private _Cijena2 As Decimal
        Private _Cijena3 As Decimal
        Private _Cijena4 As Decimal
        Private _Cijena5 As Decimal
        Private _Vrijednost1 As Decimal
        Private _Vrijednost2 As Decimal

        Public Sub New()
        End Sub

        Public Property Cijena1() As Decimal
            Get
                Return _Cijena1
            End Get
            Set(ByVal value As Decimal)
                _Cijena1 = value
            End Set
        End Property

        Public Property Cijena2() As Decimal
            Get
                Return _Cijena2
            End Get
            Set(ByVal value As Decimal)
                _Cijena2 = value
            End Set
        End Property

        Public Property Cijena3() As Decimal
            Get
                Return _Cijena3
            End Get
            Set(ByVal value As Decimal)
                _Cijena3 = value
            End Set
        End Property

        Public Property Cijena4() As Decimal
            Get
                Return _Cijena4
            End Get
            Set(ByVal value As Decimal)
                _Cijena4 = value
            End Set
        End Property

        Public Property Cijena5() As Decimal
            Get
                Return _Cijena5
            End Get
            Set(ByVal value As Decimal)
                _Cijena5 = value
            End Set
        End Property

        Public Property Vrijednost1() As Decimal
            Get
                Return _Vrijednost1
            End Get
            Set(ByVal value As Decimal)
                _Vrijednost1 = value
            End Set
        End Property

        Public Property Vrijednost2() As Decimal
            Get
                Return _Vrijednost2
            End Get
            Set(ByVal value As Decimal)
                _Vrijednost2 = value
            End Set
        End Property

    End Class

End Class
