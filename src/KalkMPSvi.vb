' Shows retail price calculation rows for the document in myZagID, loaded from the CloudRMServisi3
' service, lets the user recalculate prices row by row and sends the flagged rows back. Load fills
' the grid once while myLoading blocks the event handlers. After that, each cell edit goes through
' GView_CellValueChanged, which flags the row in FFLAG and calls Racunaj. Racunaj writes its
' results into the same row and, when ceSvi is checked, into later rows with the same RMS_SIFRA.
' The myLoading and myChanging flags keep programmatic cell writes from recursing, and Snimi
' stores the option choices in FirmaSettings, posts only rows with FFLAG = 1 and closes the form
' on success.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Public Class KalkMPSvi

    ''' <summary>
    ''' Document key passed to both service calls; the caller must set it, together with myOpis and
    ''' myNizArtikala, before the form is shown, because Load already uses them.
    ''' </summary>
    Friend myZagID As Integer = -1
    Friend myOpis As String = ""
    ''' <summary>
    ''' Passed unchanged to KalkMP_Grid_Svi as the article filter string.
    ''' </summary>
    Friend myNizArtikala As String = ""

    ''' <summary>
    ''' True while the form sets itself up or rewrites cells in bulk; the edit, base-change and
    ''' option handlers return at once while it is set.
    ''' </summary>
    Private myLoading As Boolean = True
    ''' <summary>
    ''' Re-entrancy guard, so cell writes made by Racunaj do not start another calculation.
    ''' </summary>
    Private myChanging As Boolean = False
    ''' <summary>
    ''' One layout file in the Windows user's Documents folder, with no user ID in the path, so
    ''' every application user on that account shares it.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_kalkMPSvi_GV.xml"

    Private Sub KalkMPSvi_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Kept True through setup, so setting RGOsnovica below does not fire
        ' RGOsnovica_SelectedIndexChanged and load the grid a second time.
        myLoading = True

        Resursi()

        PopulateComboOpcije()

        ' Base option 1 is selected only when the saved company setting is "1"; otherwise the
        ' radio group keeps its designer default.
        If FirmaSettings.Contains(FirmaSettingsEnum.KalkMPOsnovica.ToString) Then
            If FirmaSettings(FirmaSettingsEnum.KalkMPOsnovica.ToString).Value1 = "1" Then
                RGOsnovica.EditValue = CShort(1)
            End If
        End If

        ' Every branch loads the grid once; the KalkMPSvi setting only decides whether copying to
        ' rows with the same code starts checked.
        If FirmaSettings.Contains(FirmaSettingsEnum.KalkMPSvi.ToString) Then
            If FirmaSettings(FirmaSettingsEnum.KalkMPSvi.ToString).Value1 = "1" Then
                ceSvi.Checked = True
                PopulateGrid()
            Else
                PopulateGrid()
            End If
        Else
            PopulateGrid()
        End If

        myLoading = False

        GControl.Focus()
        GView.Focus()

    End Sub
    ''' <summary>
    ''' Restores the saved layout before the display formats are assigned, so the formats below are
    ''' the ones in effect. Base and VPC use gZ decimals, tax uses 10 to match the precision Racunaj
    ''' rounds it to, and the other money columns use 2.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        ' podesavanje decimala
        LoadUserSettings()
        colKMP_OSNOVICA.DisplayFormat.FormatString = "n" & gZ
        colKMP_ZAV_POSTO.DisplayFormat.FormatString = "n" & 2
        colKMP_MAR_POSTO.DisplayFormat.FormatString = "n" & 2
        colKMP_VPC.DisplayFormat.FormatString = "n" & gZ
        colKMP_POREZ.DisplayFormat.FormatString = "n" & 10
        colKMP_MPC.DisplayFormat.FormatString = "n" & 2
        colSKC_CIJENASA.DisplayFormat.FormatString = "n" & 2

    End Sub
    Private Sub Resursi()

        ' The title carries myOpis, so it must be set before the form loads.
        Me.Text = LR(3010) + " - " + myOpis

        btnIzlaz.Text = LR(56)
        btnSnimi.Text = LR(162)
        btnPonisti.Text = LR(2759)
        btnPrint.Text = LR(160)
        ceSvi.Text = LR(3011)

        colRMS_SIFRA.Caption = LR(181)
        colART_NAZIV.Caption = LR(1118)
        colSKL_ID.Caption = LR(1040)
        colSKL_NAZIV.Caption = LR(336)
        colKMP_OSNOVICA.Caption = LR(816)
        colKMP_ZAV_POSTO.Caption = "ZT %"
        colKMP_MAR_POSTO.Caption = LR(1035) + " %"
        colKMP_VPC.Caption = LR(1215)
        colKMP_POREZ.Caption = LR(823)
        colKMP_MPC.Caption = LR(1216)
        colSKC_CIJENASA.Caption = LR(1539)
        colFFLAG.Caption = "Ide"

        ' Osnovice
        RGOsnovica.Properties.Items(0).Description = LR(816) + " " + LR(1215)
        RGOsnovica.Properties.Items(1).Description = LR(816) + " " + LR(1081)

    End Sub
    Private Sub PopulateComboOpcije()

        ' The IDs 0, 1 and 2 must match the strings tested in cboOpcije_EditValueChanged; the
        ' combo works as an action menu, not as a stored value.
        Dim Ds As New DataTable("Opcije")
        Ds.Columns.Add("ID", Type.GetType("System.Int16"))
        Ds.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim Row As DataRow

        Row = Ds.NewRow()
        Row("ID") = 0
        Row("Naziv") = LR(61)   ' vrati defaultne postavke
        Ds.Rows.Add(Row)

        Row = Ds.NewRow()
        Row("ID") = 1
        Row("Naziv") = LR(62)   ' obrisi postavke
        Ds.Rows.Add(Row)

        Row = Ds.NewRow()
        Row("ID") = 2
        Row("Naziv") = LR(138)  ' podesavanje kolona
        Ds.Rows.Add(Row)

        With cboOpcije
            .Properties.DataSource = Ds
            .Properties.DisplayMember = "Naziv"
            .Properties.ValueMember = "ID"
        End With

        Dim locol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo _
            ("Naziv",
            "Naziv",
            60)
        cboOpcije.Properties.Columns.Add(locol)

    End Sub
    ''' <summary>
    ''' Each pick runs one action and the value is then cleared, so the same option can be chosen
    ''' again.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        If myLoading Then Exit Sub

        Dim mTag As Object = cboOpcije.EditValue

        ' Clearing EditValue at the end raises this event again with Nothing, which ends here.
        If mTag Is Nothing Then
            Exit Sub
        Else
            Select Case mTag.ToString
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
                Case "2"
                    ' Opens the column chooser to the right of the grid, 300 pixels below its top.
                    Me.GView.ColumnsCustomization(New Point(Me.GControl.Width + Me.Left, Me.Top + Me.GControl.Top + 300))
                Case Else
            End Select

        End If
        cboOpcije.EditValue = Nothing

    End Sub
    ''' <summary>
    ''' Called from the constructor before the form is shown. Size, location and start position are
    ''' restored only when the layout file exists. If one of the three user settings is missing or
    ''' not numeric, the Try stops at that point, so a missing Size also leaves Location unrestored.
    ''' </summary>
    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            Try
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), (CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2)))
                Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), (CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2)))
            Catch myEx As Exception
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Saves the grid layout plus client size, location and a start position of 0. As a
    ''' FormStartPosition, 0 is Manual, so LoadUserSettings applies the saved Location on the next
    ''' open.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)

        Dim mySettingName As String
        mySettingName = "Size"
        Dim mySet As classUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySet.SettingName = mySettingName
        mySet.Value1 = Me.ClientSize.Width
        mySet.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(mySet, GetUser.UserID & "|" & Me.Name.ToString & "|" & mySettingName)

        mySettingName = "Location"
        mySet = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySet.SettingName = mySettingName
        mySet.Value1 = Me.Location.X
        mySet.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(mySet, GetUser.UserID & "|" & Me.Name.ToString & "|" & mySettingName)

        mySettingName = "StartUp"
        mySet = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySet.SettingName = mySettingName
        mySet.Value1 = 0
        mySet.Value2 = 0
        GetUser.UserSettings.Save(mySet, GetUser.UserID & "|" & Me.Name.ToString & "|" & mySettingName)

    End Sub
    ''' <summary>
    ''' Removes only the layout file and closes the form, so the designer layout is used on the next
    ''' open. The size and location settings stay stored, but LoadUserSettings skips them while the
    ''' file is missing. With no file, nothing happens and the form stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Close()
    End Sub
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub
    ''' <summary>
    ''' Clears every row's flag with myLoading set. Otherwise each write would reach
    ''' GView_CellValueChanged, which flags the focused row again and recalculates it.
    ''' </summary>
    Private Sub btnPonisti_Click(sender As Object, e As EventArgs) Handles btnPonisti.Click
        myLoading = True    ' namjerno

        For k As Integer = 0 To GView.RowCount - 1
            GView.SetRowCellValue(k, colFFLAG, 0)
        Next

        myLoading = False     ' namjerno
    End Sub
    ''' <summary>
    ''' Binds a fresh table from KalkMP_Grid_Svi for the current base choice. A successful load
    ''' replaces all rows, so switching the base option drops unsaved edits and FFLAG marks. On a
    ''' service message or an exception, the user is warned and the previous data stays bound.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim ws As New CloudRMServisi3.CloudRMServisi3Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Dim ds As DataSet = New DataSet
        Dim poruka As String = ""

        Dim opsOSTNOVICAVPC As Short
        ' Load sets this to 1 from the KalkMPOsnovica setting.
        opsOSTNOVICAVPC = CShort(RGOsnovica.EditValue)

        Try
            ' tu se provjerava jesu li artikli u cjenovnicima
            ds = ws.KalkMP_Grid_Svi(gFirmaGUID, myZagID, gLanguage, opsOSTNOVICAVPC, myNizArtikala, poruka)
            ws.Close()
            If poruka <> "" Then
                WarningMessage(poruka)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort rather than Close, since a faulted WCF channel cannot be closed normally.
            ws.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        GControl.DataSource = ds.Tables(0)
        ds.Dispose()

    End Sub
    Private Sub RGOsnovica_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RGOsnovica.SelectedIndexChanged
        ' ovo se treba izvrsiti tek nakon sto se sve ucita i bindira
        If myLoading Then Exit Sub
        PopulateGrid()
    End Sub
    Private Sub GView_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GView.CellValueChanged
        If myLoading Then Exit Sub
        If ceCopy.Checked Then Exit Sub
        ' Racunaj writes cells of the focused row, which raises this event again; the flag turns
        ' those nested events into no-ops. It is cleared once Racunaj returns or throws.
        If myChanging Then Exit Sub
        myChanging = True
        Try
            GView.SetFocusedRowCellValue(colFFLAG, 1)
            ' Editing the MPC column runs the backward calculation from the retail price; any
            ' other column runs the forward one from base and markups.
            If e.Column Is colKMP_MPC Then
                Racunaj(True)
            Else
                Racunaj()
            End If
        Finally
            myChanging = False
        End Try
    End Sub
    Private Sub GView_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GView.RowStyle
        Dim View As GridView = CType(sender, GridView)

        ' Rows with a nonzero FFLAG (edited, copied or bulk-filled since load) get a gradient.
        ' Negative handles belong to group and service rows and are skipped.
        If e.RowHandle >= 0 Then
            ' postavi boju reda
            If View.GetRowCellValue(e.RowHandle, colFFLAG) <> 0 Then
                e.Appearance.BackColor = Color.WhiteSmoke
                e.Appearance.BackColor2 = Color.YellowGreen
            End If

        End If
    End Sub
    ''' <summary>
    ''' Recomputes VPC, tax and MPC for the focused row. Forward: VPC = base × (1 + ZT/100) × (1 +
    ''' margin/100), and MPC = VPC plus tax at the article's rate. MPC is then rounded by Zaokruzi,
    ''' and tax and VPC are split back out of the rounded MPC. Backward: the entered MPC is rounded
    ''' and split the same way, ZT is zeroed and the margin is derived from VPC against the base.
    ''' </summary>
    Private Sub Racunaj(Optional Nazad As Boolean = False)

        Dim tmpOSNOVICA As Decimal = 0D    ' nabavna cijena ili vpc 
        Dim tmpZASTITNI As Decimal = 0D
        Dim tmpMARZA As Decimal = 0D
        Dim tmpVPC As Decimal = 0D
        Dim tmpPORIEZ As Decimal = 0D
        Dim tmpMPC As Decimal = 0D

        Dim Row As Integer = 0
        Dim mySifra As String = ""

        Dim tmpTarifa As Decimal = 0D

        Row = GView.FocusedRowHandle
        If Row >= 0 Then
            ' dohvatiti
            tmpOSNOVICA = CDec(GView.GetFocusedRowCellValue(colKMP_OSNOVICA))
            tmpZASTITNI = CDec(GView.GetFocusedRowCellValue(colKMP_ZAV_POSTO))
            tmpMARZA = CDec(GView.GetFocusedRowCellValue(colKMP_MAR_POSTO))
            tmpMPC = CDec(GView.GetFocusedRowCellValue(colKMP_MPC))

            mySifra = CStr(GView.GetFocusedRowCellValue(colRMS_SIFRA))

            ' Rate in percent from the cached article and tariff tables; 0 when a lookup fails.
            tmpTarifa = _getPorezPos(mySifra)

            ' izracunati
            If RGOsnovica.EditValue = 0 Then ' osnovica je VPC
                If Not Nazad Then
                    ' VPC
                    tmpVPC = FMDec(tmpOSNOVICA * (1 + (tmpZASTITNI / 100)) * (1 + (tmpMARZA / 100)), gZ)

                    ' porez na upotrebu
                    tmpPORIEZ = FMDec(tmpVPC * tmpTarifa / 100, 10)

                    ' MPC
                    tmpMPC = FMDec(tmpVPC + tmpPORIEZ, 2)

                    ' zaokruzi MPC
                    tmpMPC = classServisiRM.Zaokruzi(tmpMPC, 2, mySifra)

                    ' porez na upotrebu
                    tmpPORIEZ = FMDec(tmpMPC * tmpTarifa / (tmpTarifa + 100), 10)
                    ' Example with base 100, ZT 10, margin 20, rate 25 and gZ of at least 2: VPC =
                    ' 132.00, tax = 33 and MPC = 165.00. If Zaokruzi keeps 165.00, tax = 165 × 25
                    ' / 125 = 33 and VPC = 132.00 again.
                    tmpVPC = FMDec(tmpMPC - tmpPORIEZ, gZ)
                Else

                    ' zaokruzi MPC
                    tmpMPC = classServisiRM.Zaokruzi(tmpMPC, 2, mySifra)

                    ' porez na upotrebu
                    tmpPORIEZ = FMDec(tmpMPC * tmpTarifa / (tmpTarifa + 100), 10)
                    ' Example with MPC 150 and rate 25: tax = 150 × 25 / 125 = 30 and VPC = 120.
                    ' With base 100, the margin below becomes 20.00 and ZT 0, and the forward
                    ' formula would give VPC 120 again.
                    tmpVPC = FMDec(tmpMPC - tmpPORIEZ, gZ)

                    ' zastitna marza, marza
                    tmpZASTITNI = 0
                    ' A zero base leaves the margin as read from the row instead of dividing by
                    ' zero.
                    If tmpOSNOVICA <> 0 Then
                        tmpMARZA = FMDec(((tmpVPC - tmpOSNOVICA) / tmpOSNOVICA) * 100, 2)
                    End If

                    ' podesi autocalc
                    GView.SetFocusedRowCellValue(colKMP_ZAV_POSTO, tmpZASTITNI)
                    ' These writes raise CellValueChanged, which returns at once because
                    ' myChanging is set.
                    GView.SetFocusedRowCellValue(colKMP_MAR_POSTO, tmpMARZA)

                End If
            Else    '   Osnovica je NC
                If Not Nazad Then
                    ' VPC
                    tmpVPC = FMDec(tmpOSNOVICA * (1 + (tmpZASTITNI / 100)) * (1 + (tmpMARZA / 100)), gZ)

                    ' porez na upotrebu
                    tmpPORIEZ = FMDec(tmpVPC * tmpTarifa / 100, 10)

                    ' MPC
                    tmpMPC = FMDec(tmpVPC + tmpPORIEZ, 2)

                    ' zaokruzi MPC
                    tmpMPC = classServisiRM.Zaokruzi(tmpMPC, 2, mySifra)

                    ' porez na upotrebu
                    tmpPORIEZ = FMDec(tmpMPC * tmpTarifa / (tmpTarifa + 100), 10)
                    tmpVPC = FMDec(tmpMPC - tmpPORIEZ, gZ)
                Else

                    ' zaokruzi MPC
                    tmpMPC = classServisiRM.Zaokruzi(tmpMPC, 2, mySifra)

                    ' porez na upotrebu
                    tmpPORIEZ = FMDec(tmpMPC * tmpTarifa / (tmpTarifa + 100), 10)
                    tmpVPC = FMDec(tmpMPC - tmpPORIEZ, gZ)

                    ' zastitna marza, marza
                    tmpZASTITNI = 0
                    If tmpOSNOVICA <> 0 Then
                        tmpMARZA = FMDec(((tmpVPC - tmpOSNOVICA) / tmpOSNOVICA) * 100, 2)
                    End If

                    ' podesi autocalc
                    GView.SetFocusedRowCellValue(colKMP_ZAV_POSTO, tmpZASTITNI)
                    GView.SetFocusedRowCellValue(colKMP_MAR_POSTO, tmpMARZA)

                End If
            End If
            ' upisati
            GView.SetFocusedRowCellValue(colKMP_MPC, tmpMPC)
            GView.SetFocusedRowCellValue(colKMP_POREZ, tmpPORIEZ)
            GView.SetFocusedRowCellValue(colKMP_VPC, tmpVPC)

            ' auto copy
            If ceSvi.Checked Then
                Dim mSelectedRow As Integer = GView.FocusedRowHandle

                Dim tmpRow As Integer

                Dim mySifra2 As String = CStr(GView.GetFocusedRowCellValue(colRMS_SIFRA))
                Dim rows As Integer = 0

                ' posalji vrijednosti ispod i izracunaj ih
                For tmpRow = 0 To GView.RowCount - 1
                    If tmpRow > mSelectedRow Then
                        If mySifra2 = GView.GetRowCellValue(tmpRow, colRMS_SIFRA) Then
                            GView.SetRowCellValue(tmpRow, colKMP_MPC, tmpMPC)
                            GView.SetRowCellValue(tmpRow, colKMP_POREZ, tmpPORIEZ)
                            GView.SetRowCellValue(tmpRow, colKMP_VPC, tmpVPC)

                            GView.SetRowCellValue(tmpRow, colFFLAG, 1)

                            GView.SetRowCellValue(tmpRow, colKMP_ZAV_POSTO, tmpZASTITNI)
                            GView.SetRowCellValue(tmpRow, colKMP_MAR_POSTO, tmpMARZA)

                            rows = tmpRow
                        End If
                    End If
                Next

                ' Focus moves to the last copied row when going backward, or to the row after it
                ' when going forward, so the next edit continues below the copied block.
                If rows > 0 Then

                    Try
                        If Nazad Then
                            GView.FocusedRowHandle = rows
                        Else
                            GView.FocusedRowHandle = rows + 1
                        End If
                    Catch ex As Exception
                    End Try

                End If

            End If
            ' auto copy

            myChanging = False

        End If

    End Sub
    ''' <summary>
    ''' Finds the article by key in the cached article table to get ART_TARIFA, then that tariff's
    ''' TAR_POSTO. An unknown article falls through to tariff key "X". If that tariff is not found
    ''' either, the rate is 0, which makes tax 0 and MPC equal to VPC apart from rounding.
    ''' </summary>
    Private Function _getPorezPos(ByVal Sifra As String) As Decimal
        Dim myTarifa As Decimal = 0D
        Dim myTarID As String = ""

        Dim Row As DataRow = classArtikal.cacheArtikli.Rows.Find(Sifra)
        If Row IsNot Nothing Then
            myTarID = CStr(Row("ART_TARIFA"))
        Else
            myTarID = "X"
        End If

        Row = classTarife.cacheTarife.Rows.Find(myTarID)
        If Row IsNot Nothing Then
            myTarifa = CDec(Row("TAR_POSTO"))
        Else
            myTarifa = 0
        End If

        Return myTarifa

    End Function

    ''' <summary>
    ''' Fills the left, center and right parts of the page header and footer from three strings
    ''' each, then renders the grid link and shows a ribbon preview.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' isti kod za printanje, ne diraj ga!!!

        Dim myPageHeader As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim myCenterCaption As String = Me.Text
        Dim myCenterSubCaption As String = ""

        Dim myPageFooter As String = My.Application.Info.Copyright

        ' DevExpress placeholder, replaced with page numbers when the document is created.
        Dim myPageFooterPageNumber As String = "[Page # of Pages #]"
        Dim myPageFooterUser As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' The first name and surname initial always appear; the current date and time are added
        ' only when the company option is on.
        If GetFirma.DatumNaDokumentima Then
            myPageFooterUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            myPageFooterUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim head As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(Me.PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        head.Header.Content.Clear()

        head.Footer.Content.Clear()
        head.Header.Content.AddRange(New System.String() {myPageHeader, myCenterCaption, myCenterSubCaption})
        head.Footer.Content.AddRange(New System.String() {myPageFooter, myPageFooterPageNumber, myPageFooterUser})

        Me.PrintableComponentLink1.CreateDocument()

        Me.PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    ''' <summary>
    ''' Checking the box rewrites every row at once; unchecking does nothing. While it stays
    ''' checked, GView_CellValueChanged returns early, so these writes and later manual edits
    ''' neither flag nor recalculate rows.
    ''' </summary>
    Private Sub ceCopy_CheckedChanged(sender As Object, e As EventArgs) Handles ceCopy.CheckedChanged
        If myLoading Then Exit Sub
        If Not ceCopy.Checked Then Exit Sub

        Dim k As Integer = 0
        Dim tmpMPC As Decimal = 0D
        Dim tmpPP As Decimal = 0D
        Dim tmpVPC As Decimal = 0D

        For k = 0 To GView.RowCount - 1
            ' MPC is base × 1.17, rounded to 2 places and by Zaokruzi. The tax share is MPC × 17 /
            ' 117 and VPC is the remainder, without the per-article rate from _getPorezPos.
            ' Example: base 100 gives MPC 117.00, tax 17 and VPC 100, if Zaokruzi keeps 117.00.
            tmpMPC = CDec(GView.GetRowCellValue(k, colKMP_OSNOVICA)) * 1.17D
            tmpMPC = classServisiRM.Zaokruzi(FMDec(tmpMPC, 2), 2, CStr(GView.GetRowCellValue(k, colRMS_SIFRA)))
            tmpPP = (tmpMPC * 17) / 117
            tmpVPC = FMDec(tmpMPC - tmpPP, gZ)

            ' Percentages and prices are written as FormatNumber text, while the tax is stored
            ' unrounded.
            GView.SetRowCellValue(k, colKMP_ZAV_POSTO, FormatNumber(0, 2))
            GView.SetRowCellValue(k, colKMP_MAR_POSTO, FormatNumber(0, 2))

            GView.SetRowCellValue(k, colKMP_VPC, FormatNumber(tmpVPC, gZ))
            GView.SetRowCellValue(k, colKMP_POREZ, tmpPP)
            GView.SetRowCellValue(k, colKMP_MPC, FormatNumber(tmpMPC, 2))

            ' Every row is flagged, so Snimi sends all of them.
            GView.SetRowCellValue(k, colFFLAG, 1)
        Next
    End Sub
    ''' <summary>
    ''' Creates the two company settings with uBazi = 0 when absent and sets them from ceSvi and
    ''' RGOsnovica, which Load reads next time. They change before the service call, so they are
    ''' updated even if saving fails.
    ''' </summary>
    Private Sub Snimi()
        ' snimanje stavki bez provjere

        If Not FirmaSettings.Contains(FirmaSettingsEnum.KalkMPSvi.ToString) Then
            Dim myFS As classFirmaSettings
            myFS = New classFirmaSettings
            myFS.Naziv = FirmaSettingsEnum.KalkMPSvi.ToString
            myFS.Value1 = "0"
            myFS.Value2 = ""
            myFS.uBazi = 0
            FirmaSettings.Add(myFS, FirmaSettingsEnum.KalkMPSvi.ToString)
        End If
        If ceSvi.Checked Then
            FirmaSettings(FirmaSettingsEnum.KalkMPSvi.ToString).Value1 = "1"
        Else
            FirmaSettings(FirmaSettingsEnum.KalkMPSvi.ToString).Value1 = "0"
        End If

        If Not FirmaSettings.Contains(FirmaSettingsEnum.KalkMPOsnovica.ToString) Then
            Dim myFS As classFirmaSettings
            myFS = New classFirmaSettings
            myFS.Naziv = FirmaSettingsEnum.KalkMPOsnovica.ToString
            myFS.Value1 = "0"
            myFS.Value2 = ""
            myFS.uBazi = 0
            FirmaSettings.Add(myFS, FirmaSettingsEnum.KalkMPOsnovica.ToString)
        End If
        If RGOsnovica.EditValue = 0 Then
            FirmaSettings(FirmaSettingsEnum.KalkMPOsnovica.ToString).Value1 = "0"
        Else
            FirmaSettings(FirmaSettingsEnum.KalkMPOsnovica.ToString).Value1 = "1"
        End If


        Dim ws As New CloudRMServisi3.CloudRMServisi3Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Dim ds As DataSet = New DataSet("DS")
        Dim dt As DataTable = New DataTable("DT")
        Dim myRow As DataRow

        ' Clone copies the grid table's columns without rows, so the posted table keeps the schema
        ' the service returned.
        dt = DirectCast(GControl.DataSource, DataTable).Clone

        ' samo one vrijednosti koje su promijenjene i oznacene 

        Dim row As Integer
        For row = 0 To GView.RowCount - 1
            ' Only rows with FFLAG equal to 1 are sent; rows cleared by btnPonisti are skipped.
            If GView.GetRowCellValue(row, colFFLAG) = 1 Then
                myRow = dt.NewRow

                myRow.Item("RMS_ID") = GView.GetRowCellValue(row, colRMS_ID)
                myRow.Item("KMP_SKLADISTE") = GView.GetRowCellValue(row, colSKL_ID)
                myRow.Item("SKL_NAZIV") = GView.GetRowCellValue(row, colSKL_NAZIV)
                myRow.Item("RMS_SIFRA") = GView.GetRowCellValue(row, colRMS_SIFRA)
                myRow.Item("ART_NAZIV") = GView.GetRowCellValue(row, colART_NAZIV)
                myRow.Item("KMP_OSNOVICA") = GView.GetRowCellValue(row, colKMP_OSNOVICA)
                myRow.Item("KMP_ZAV_POSTO") = GView.GetRowCellValue(row, colKMP_ZAV_POSTO)
                myRow.Item("KMP_MAR_POSTO") = GView.GetRowCellValue(row, colKMP_MAR_POSTO)
                myRow.Item("KMP_VPC") = GView.GetRowCellValue(row, colKMP_VPC)
                myRow.Item("KMP_POREZ") = GView.GetRowCellValue(row, colKMP_POREZ)
                myRow.Item("KMP_MPC") = GView.GetRowCellValue(row, colKMP_MPC)
                myRow.Item("SKC_CIJENASA") = GView.GetRowCellValue(row, colSKC_CIJENASA)
                myRow.Item("FFLAG") = GView.GetRowCellValue(row, colFFLAG)

                dt.Rows.Add(myRow)
            End If
        Next

        ' Marks the added rows Unchanged before they are sent.
        dt.AcceptChanges()

        ds.Tables.Add(dt)

        Dim myPoruka As String = ""

        Try
            ' A returned message or an exception leaves the form open with its edits; only a clean
            ' save plays the sound and closes the form.
            ws.KalkMP_Snimi_Svi(gFirmaGUID, myZagID, ds, myPoruka)
            ds.Dispose()
            ws.Close()
            If myPoruka <> "" Then
                WarningMessage(myPoruka)
                Exit Sub
            End If
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        Sviraj("STAVKA")
        Close()

    End Sub
End Class
