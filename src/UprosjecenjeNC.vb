' Lists posted orders from the CloudRMServisi service in an upper grid (GViewTree), loads the
' focused order's items into a lower grid (GView), and lets the user set a new cost price (Nova
' NC) per item and repost the order with it. Nova NC can be filled from one of several price
' columns through rbNC, the buttons, double-clicks or, when the company's MetodaNC is 1,
' automatically on each load. Snimi sends only the changed items to UprosjecenjeNC_Uprosjeci and
' then moves or reloads the order list. Multi_Knjizenje repeats Snimi(True) down the list, relying
' on each call to advance the focused order by one. The shared myLoading flag keeps the event
' handlers quiet while the code reloads data or moves the focus itself.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.ServiceModel
Imports System.Threading

Public Class UprosjecenjeNC
    ''' <summary>
    ''' True during Load and while Snimi moves focus or reloads. Every handler checks it and exits,
    ''' so a programmatic focus change does not also trigger its own PopulateGrid or PopulateNalozi.
    ''' </summary>
    Private myLoading As Boolean = True
    ''' <summary>
    ''' Grid layout file in the user's Documents folder. Whether it exists decides if
    ''' LoadUserSettings restores anything, and DeleteUserSettings removes it.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_UprosjecenjeNC_GV.xml"
    Dim myTitle As String = LR(2885, -1) & " -" & LR(1081, -1)
    ''' <summary>
    ''' PopulateNalozi must run before PopulateGrid, because PopulateGrid reads its order keys from
    ''' GViewTree's focused row. Binding the order grid with myLoading set keeps FocusedRowChanged
    ''' from loading the items a second time.
    ''' </summary>
    Private Sub UprosjecenjeNC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myLoading = True
        PopulateComboOpcije()
        Resursi()
        PopulateNalozi()
        PopulateGrid()
        myLoading = False
        ' Saving from this screen is reached through the option menu's Multi knjiženje (a count of
        ' 0 posts the focused order alone). The button and both update checkboxes are hidden after
        ' load.
        btnSave.Visible = False
        cbAzuzirajVPC.Visible = False
        cbAzurirajNC.Visible = False
    End Sub

    Public Sub New()
        InitializeComponent()
        LoadUserSettings()
        ' Each display format is "n" followed by a digit count. The cost-price columns take their
        ' count from gNC, and the other columns take theirs from the remaining globals.
        colUlaz.DisplayFormat.FormatString = "n" & gK
        colIzlaz.DisplayFormat.FormatString = "n" & gK

        colNC.DisplayFormat.FormatString = "n" & gNC
        colMarza.DisplayFormat.FormatString = "n" & gZ
        colVPC.DisplayFormat.FormatString = "n" & gZ
        colNovaNC.DisplayFormat.FormatString = "n" & gNC

        colulnc.DisplayFormat.FormatString = "n" & gNC
        colcinc.DisplayFormat.FormatString = "n" & gNC
        colknnc.DisplayFormat.FormatString = "n" & gNC
        colgnc.DisplayFormat.FormatString = "n" & gNC


    End Sub


    Private Sub Resursi()
        'Resursi
        Me.Text = myTitle
        collGKM_VN.Caption = LR(450, -1) 'VN
        collGKM_NALOG.Caption = LR(489, -1) 'BROJ
        collGKM_DATNALOG.Caption = LR(443, -1) 'DATUM
        colSklad.Caption = LR(1040, -1)
        colVD.Caption = LR(938, -1)
        colDok.Caption = LR(451, -1)
        colDatDok.Caption = LR(261, -1)
        colSifra.Caption = LR(181, -1)
        colNaziv.Caption = LR(336, -1)
        colUlaz.Caption = LR(1309, -1)
        colIzlaz.Caption = LR(1310, -1)
        colNC.Caption = LR(1081, -1)
        colMarza.Caption = LR(1035, -1)
        colVPC.Caption = LR(1215, -1)
        colPopustPos.Caption = LR(1077, -1) & "%"
        colNovaNC.Caption = LR(2011, -1)
        cbSviNalozi.Text = LR(253, -1) & " " & LR(1404, -1)
        cbSveStavke.Text = LR(2875, -1)
        colcinc.Caption = LR(2890, -1)
        colknnc.Caption = LR(2891, -1)
        colulnc.Caption = LR(2892, -1)
        colgnc.Caption = "Gl." & LR(2892, -1)

        btnIzlaz.Text = LR(56, 1) 'Izlaz,Zatvori
        btnSave.Text = LR(457, 1) 'Snimi

        lblTotal.Text = ""

        ' rbNC item order follows CopyNC_NaGrid's cases: 0 clears, then colcinc, colulnc, colknnc
        ' and colgnc. Each label reuses the caption resource of the column it copies. This only
        ' lines up if each item's value equals its index.
        rbNC.Properties.Items(0).Description = "0"
        rbNC.Properties.Items(1).Description = LR(2890, -1)
        rbNC.Properties.Items(2).Description = LR(2892, -1)
        rbNC.Properties.Items(3).Description = LR(2891, -1)
        rbNC.Properties.Items(4).Description = "Gl." & LR(2892, -1)
        ' Help text shown in lblTIP. It spells out the rules Snimi applies: only rows with a
        ' non-zero Nova NC that differs from NC are reposted.
        Dim sb As New Text.StringBuilder
        sb.Append("Ovaj prozor služi za kontrolu i ispravku NC već proknjiženih dokumenata. ")
        sb.Append("Možete postaviti nove NC i dokument će se ponovo knjižiti po tim novim NC. ")
        sb.Append("Sve stavke koje trenutno vidite na ekranu će biti ponovno knjižene. Kod ispravki radnih naloga, ")
        sb.Append("prijenosnica i transformacija, prethodno se uvjerite da je nabavna vrijednost ulaza jednaka izlazu ")
        sb.Append("(možete korisiti opciju Calc). Opcija Nova NC može biti postavljena na osnovu NC iz cjenovnika, prosječne NC ulaza, ")
        sb.Append("Knjig. prosječne cijene ili Globalne Ulazne NC. Samo stavke kojima je Nova NC različita od nula ili različita od tekuće NC stavke će biti ")
        sb.Append("uzete u obzir. Program prikazuje samo naloge/stavke kojima je marža nula ili negativna. Da bi vidjeli sve stavke/naloge ")
        sb.Append("koristite opciju Svi nalozi/Sve stavke (važno za prijenosnice, radne naloge i transformacije).")

        lblTIP.Text = sb.ToString

    End Sub
    ''' <summary>
    ''' Loads the order list for the company. cbTop picks the _Top service variant, and cbSviNalozi
    ''' asks for all orders instead of only those the service filters. On any failure the grid keeps
    ''' its previous data and the title is not updated.
    ''' </summary>
    Private Sub PopulateNalozi()

        Dim DT As New DataTable
        Dim lastError As String = ""

        ' A new client is created for each call and uses the auto-login credentials. It is closed
        ' on success and aborted on failure, because closing a faulted WCF channel can throw.
        Dim myCloudRMServisi As New LineWin.CloudRMServisi.CloudRMServisiClient
        myCloudRMServisi.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudRMServisi.ClientCredentials.UserName.Password = gAutoLoginPassword
        myCloudRMServisi.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try
            If Not cbTop.Checked Then
                DT = myCloudRMServisi.UprosjecenjeNC_PopulateNalozi(gFirmaGUID, cbSviNalozi.Checked, lastError).Tables(0)
            Else
                DT = myCloudRMServisi.UprosjecenjeNC_PopulateNalozi_Top(gFirmaGUID, cbSviNalozi.Checked, lastError).Tables(0)
            End If

            ' The service reports its own errors through lastError instead of throwing. A
            ' non-empty value means the returned table is not used.
            If lastError <> "" Then
                GlobalServiceMessage("UprosjecenjeNC-PopulateNalozi", "Service:" & lastError)
                myCloudRMServisi.Abort()
                Exit Sub
            Else
                myCloudRMServisi.Close()
            End If

        Catch ex As Exception
            GlobalServiceMessage("UprosjecenjeNC-PopulateNalozi", "Local:" & ex.Message)
            myCloudRMServisi.Abort()
            Exit Sub
        End Try

        ' The title shows how many orders were loaded.
        Me.Text = myTitle & " (" & DT.Rows.Count & ")"
        GCCTree.DataSource = DT
        DT.Dispose()

        lblTotal.Text = ""

    End Sub
    ''' <summary>
    ''' Loads the items of the focused order and, if the company's MetodaNC is 1, pre-fills Nova NC
    ''' for them.
    ''' </summary>
    Private Sub PopulateGrid()

        'Nalog ..
        Dim K As String = ""
        Dim N As String = ""
        Dim D As Date

        ' With no focused order or a null cell, the swallowed exception leaves K and N empty and D
        ' at Date's default. The service is still called with those values.
        Try
            K = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_VN).ToString
            N = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_NALOG).ToString
            D = CDate(GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_DATNALOG))
        Catch

        End Try

        Dim DT As New DataTable
        Dim lastError As String = ""

        Dim myCloudRMServisi As New LineWin.CloudRMServisi.CloudRMServisiClient
        myCloudRMServisi.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudRMServisi.ClientCredentials.UserName.Password = gAutoLoginPassword
        myCloudRMServisi.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try
            DT = myCloudRMServisi.UprosjecenjeNC_PopulateGrid(gFirmaGUID, K, N, D, gLanguage, cbSveStavke.Checked, lastError).Tables(0)
            If lastError <> "" Then
                GlobalServiceMessage("UprosjecenjeNC-PopulateGrid", "Service:" & lastError)
                myCloudRMServisi.Abort()
                Exit Sub
            Else
                myCloudRMServisi.Close()
            End If

        Catch ex As Exception
            GlobalServiceMessage("UprosjecenjeNC-PopulateGrid", "Local:" & ex.Message)
            myCloudRMServisi.Abort()
            Exit Sub
        End Try

        GControl.DataSource = DT
        DT.Dispose()

        ' For each row, the global cost price (colgnc) is used, or colulnc when that is zero. The
        ' value is written through FMDec with GNabCijena into Nova NC of every row with the same
        ' Sifra. Later rows overwrite earlier ones, so the last row for a code wins. Example: rows
        ' A(gnc 0, ulnc 5) and A(gnc 7) first set both to 5, then both to 7.
        If GetFirma.MetodaNC = 1 Then
            Dim lastSifra As String = ""
            Dim lastNC As Decimal = 0
            Dim cnt As Integer = 0
            Dim cnt2 As Integer = 0

            For cnt = 0 To GView.RowCount - 1
                Try
                    ' A DBNull cell fails the conversion. The Catch then zeroes both values, so
                    ' the row is skipped unless colulnc supplies a price.
                    lastNC = GView.GetRowCellValue(cnt, colgnc)
                    lastSifra = GView.GetRowCellValue(cnt, colSifra)
                Catch
                    lastNC = 0
                    lastSifra = ""
                End Try
                If lastNC = 0 Then
                    Try
                        lastNC = GView.GetRowCellValue(cnt, colulnc)
                        lastSifra = GView.GetRowCellValue(cnt, colSifra)
                    Catch
                    End Try
                End If
                If lastNC <> 0 AndAlso lastSifra <> "" Then

                    For cnt2 = 0 To GView.RowCount - 1
                        If GView.GetRowCellValue(cnt2, colSifra) = lastSifra Then
                            GView.SetRowCellValue(cnt2, colNovaNC, FMDec(lastNC, GetFirma.GNabCijena))
                        End If
                    Next
                End If
            Next
        End If

        lblTotal.Text = ""


    End Sub

    ''' <summary>
    ''' Reloads the item grid whenever the user focuses another order.
    ''' </summary>
    Private Sub GViewTree_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GViewTree.FocusedRowChanged

        If myLoading = True Then Exit Sub
        PopulateGrid()

    End Sub
    Private Sub cbSviNalozi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSviNalozi.CheckedChanged
        If myLoading = True Then Exit Sub
        PopulateNalozi()
    End Sub
    Private Sub cbTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTop.CheckedChanged
        If myLoading = True Then Exit Sub
        PopulateNalozi()
    End Sub
    Private Sub cbSveStavke_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSveStavke.CheckedChanged
        If myLoading = True Then Exit Sub
        PopulateGrid()
    End Sub

    Private Sub rbNC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNC.SelectedIndexChanged
        If myLoading = True Then Exit Sub
        CopyNC_NaGrid()
    End Sub
    ''' <summary>
    ''' Overwrites Nova NC on every row the view currently shows with the source chosen in rbNC.
    ''' Choice 0 zeroes them all, and Snimi then sends no rows, because it skips a zero Nova NC. Any
    ''' other value leaves the grid unchanged.
    ''' </summary>
    Private Sub CopyNC_NaGrid()
        Dim ind As Integer

        Dim myST = rbNC.EditValue
        Select Case myST
            Case 0
                For ind = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(ind, colNovaNC, FormatNumber(0, gNC))
                Next
            Case 1
                For ind = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(ind, colNovaNC, GView.GetRowCellValue(ind, colcinc))
                Next
            Case 2
                For ind = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(ind, colNovaNC, GView.GetRowCellValue(ind, colulnc))
                Next

            Case 3
                For ind = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(ind, colNovaNC, GView.GetRowCellValue(ind, colknnc))
                Next
            Case 4
                For ind = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(ind, colNovaNC, GView.GetRowCellValue(ind, colgnc))
                Next
        End Select
    End Sub
    ''' <summary>
    ''' The IDs 0 to 4 are the keys cboOpcije_EditValueChanged switches on after converting them to
    ''' strings.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dtOpcije As New DataTable("Opcije")
        dtOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim row As DataRow
        row = dtOpcije.NewRow
        row.Item("ID") = 0
        row.Item("Naziv") = LR(61, -1)
        dtOpcije.Rows.Add(row)

        row = dtOpcije.NewRow
        row.Item("ID") = 1
        row.Item("Naziv") = LR(62, -1)
        dtOpcije.Rows.Add(row)

        row = dtOpcije.NewRow
        row.Item("ID") = 2
        row.Item("Naziv") = LR(138, -1)
        dtOpcije.Rows.Add(row)

        row = dtOpcije.NewRow
        row.Item("ID") = 3
        row.Item("Naziv") = "Ažuriraj NC u cjenovnicima"
        dtOpcije.Rows.Add(row)

        row = dtOpcije.NewRow
        row.Item("ID") = 4
        row.Item("Naziv") = "Multi knjiženje"
        dtOpcije.Rows.Add(row)

        cboOpcije.Properties.DataSource = dtOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim catColumn As LookUpColumnInfo = New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(catColumn)

    End Sub

    ''' <summary>
    ''' Runs the chosen option once. The editor is then reset to Nothing so the same option can be
    ''' picked again. That reset re-enters this handler, which stops at the Nothing check.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged

        If myLoading = True Then Exit Sub

        Dim valueS As Object
        Dim value As String

        valueS = cboOpcije.EditValue
        If valueS Is Nothing Then Exit Sub
        value = valueS.ToString

        Select Case value
            Case "0"
                SaveUserSettings()

            Case "1"
                DeleteUserSettings()
            Case "2"
                ' Opens the column chooser to the right of the grid and somewhat below its top.
                GView.ColumnsCustomization(New Point(GControl.Width + Left, Top + GControl.Top + 300))
            Case "3"
                AzurirajNC_Sigurica()

            Case "4"
                Multi_Knjizenje()

        End Select

        cboOpcije.EditValue = Nothing

    End Sub
    ''' <summary>
    ''' Asks for two confirmations, then makes a single CloudRM call, Sigurica_NC, which returns an
    ''' error text or an empty string. Success is shown only through the window title.
    ''' </summary>
    Private Sub AzurirajNC_Sigurica()


        If MsgBox("Ovaj opcija će ažurirati SVE cjenovnike i postaviti NC na prosječnu NC po globalnim ulazima. Da li ste sigurni da želite nastaviti?", MsgBoxStyle.YesNo, "POTVRDA") = MsgBoxResult.No Then Exit Sub
        If MsgBox("Nakon ove primjene nećete moći vratiti cijene na staro. Da li ste STVARNO sigurni?", MsgBoxStyle.YesNo, "POTVRDA2") = MsgBoxResult.No Then Exit Sub

        Dim lastError As String = ""

        Dim myCloudRM As New LineWin.CloudRM.CloudRMClient
        myCloudRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        myCloudRM.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Try
            lastError = myCloudRM.Sigurica_NC(gFirmaGUID)
            If lastError <> "" Then
                GlobalServiceMessage("AzurirajNC_Sigurica", "Service:" & lastError)
                Exit Sub
            Else
                myCloudRM.Close()
            End If

        Catch ex As Exception
            GlobalServiceMessage("AzurirajNC_Sigurica", "Local:" & ex.ToString)
            Exit Sub
        End Try

        Me.Text = "Završeno ažuriranje NC u cjenovniku"


    End Sub
    ''' <summary>
    ''' Posts the focused order and the next N orders, where N is the typed count, so the loop
    ''' covers N+1 rows. Example: focused row 3 with input 2 posts rows 3, 4 and 5. An empty or
    ''' cancelled input stops here.
    ''' </summary>
    Private Sub Multi_Knjizenje()
        Dim bKs As String = InputBox("Koliko od tekućeg?", "BROJ NALOGA", 1)
        If bKs = "" Then Exit Sub
        Dim bK As Integer = CInt(bKs)
        Dim dsT As Date = Now
        Dim cnt As Integer = 0
        Dim lastRow As Integer = GViewTree.FocusedRowHandle + bK

        ' cnt is used only for the title. Snimi always works on GViewTree's focused row and moves
        ' the focus one row down itself. If Snimi exits early on an error, the focus stays put and
        ' the next pass handles the same order again.
        For cnt = GViewTree.FocusedRowHandle To lastRow
            Me.Text = "Knjižim " & cnt & " od " & lastRow & "...(" & GViewTree.GetRowCellValue(cnt, collGKM_VN) & " - " & GViewTree.GetRowCellValue(cnt, collGKM_NALOG) & ") ..."

            Snimi(True)
        Next
        ' Single saves queue the price-cache refresh themselves, but multi mode skips it there and
        ' queues it once here, after every order.
        ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf classCjenovnik.QueueSkladCijene_Stream), 2)

        PopulateNalozi()

        ' Elapsed seconds divided by 60 and rounded by CInt. Example: 150 s gives 2.5, which
        ' banker's rounding turns into 2 minutes.
        Me.Text = "Završio Multi Knjiženje u " & Now & " za " & CInt(DateDiff(DateInterval.Second, dsT, Now) / 60) & " minuta "
    End Sub
    ''' <summary>
    ''' Restores settings only when the layout file exists. Size, location and start position come
    ''' from user settings keyed "UserID|FormName|Setting". Any failure there is ignored, and the
    ''' designer values stay in effect.
    ''' </summary>
    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try

                ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the
                ' restored Location is honoured.
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Writes the grid layout file plus three user-setting records (Size, Location, StartUp) under
    ''' the same key scheme that LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)
        Dim userSettingData As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSettingData.SettingName = "Size"
        userSettingData.Value1 = Me.ClientSize.Width
        userSettingData.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(userSettingData, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        userSettingData = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSettingData.SettingName = "Location"
        userSettingData.Value1 = Me.Location.X
        userSettingData.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(userSettingData, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        userSettingData = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSettingData.SettingName = "StartUp"
        userSettingData.Value1 = 0
        userSettingData.Value2 = 0
        GetUser.UserSettings.Save(userSettingData, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    ''' <summary>
    ''' Removes the saved layout and closes the form, so the next opening uses the designer layout.
    ''' If there is no file, nothing happens and the form stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Snimi()
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Totals Nova NC × quantity separately for inbound and outbound items and shows their averages
    ''' plus two cross ratios. Example: inbound 10 at 2 gives 20 and outbound 4 at 5 gives 20, so NC
    ''' Ulaz is 2, NC Izlaz is 5, NC1 (20/4) is 5 and NC2 (20/10) is 2. When both values are equal,
    ''' NC1 equals NC Izlaz.
    ''' </summary>
    Private Sub cmdCalc_Click(sender As System.Object, e As System.EventArgs) Handles cmdCalc.Click

        Dim cnt As Integer = 0
        Dim NbezUlaz As Decimal = 0
        Dim kolUlaz As Decimal = 0
        Dim NsaIzlaz As Decimal = 0
        Dim kolIzlaz As Decimal = 0
        Dim avgncU As Decimal = 0
        Dim avgncI As Decimal = 0
        Dim mesage As String = ""
        For cnt = 0 To GView.RowCount - 1
            NbezUlaz = NbezUlaz + GView.GetRowCellValue(cnt, colNovaNC) * GView.GetRowCellValue(cnt, colUlaz)
            NsaIzlaz = NsaIzlaz + GView.GetRowCellValue(cnt, colNovaNC) * GView.GetRowCellValue(cnt, colIzlaz)
            kolUlaz = kolUlaz + GView.GetRowCellValue(cnt, colUlaz)
            kolIzlaz = kolIzlaz + GView.GetRowCellValue(cnt, colIzlaz)
        Next
        ' A non-zero Decimal converts to True, so each division runs only when its quantity is
        ' non-zero. Otherwise the result stays 0.
        If kolUlaz Then avgncU = NbezUlaz / kolUlaz
        If kolIzlaz Then avgncI = NsaIzlaz / kolIzlaz
        Dim m1 As Decimal = 0
        Dim m2 As Decimal = 0
        If kolIzlaz Then m1 = NbezUlaz / kolIzlaz
        If kolUlaz Then m2 = NsaIzlaz / kolUlaz
        mesage = mesage & "NV Ulaz    :" & FormatNumber(NbezUlaz, 2).PadLeft(12, CChar(" ")) & "  Kol Ulaz   : " & FormatNumber(kolUlaz, gK).PadLeft(10, CChar(" ")) & "  NC Ulaz : " & FormatNumber(avgncU, gNC).PadLeft(10, CChar(" ")) & vbCrLf
        mesage = mesage & "NV Izlaz   :" & FormatNumber(NsaIzlaz, 2).PadLeft(12, CChar(" ")) & "  Kol Izlaz  : " & FormatNumber(kolIzlaz, gK).PadLeft(10, CChar(" ")) & "  NC Izlaz: " & FormatNumber(avgncI, gNC).PadLeft(10, CChar(" ")) & vbCrLf
        mesage = mesage & "Obrnuta NC1:" & FormatNumber(m1, gNC).PadLeft(12, CChar(" ")) & "  Obrnuta NC2: " & FormatNumber(m2, gNC).PadLeft(10, CChar(" "))

        lblTotal.Text = mesage

    End Sub

    ''' <summary>
    ''' Copies the current NC into Nova NC on every visible row. After this, Snimi's change test
    ''' matches no row until prices are edited.
    ''' </summary>
    Private Sub cmdTekuce_Click(sender As System.Object, e As System.EventArgs) Handles cmdTekuce.Click
        Dim cnt As Integer = 0
        For cnt = 0 To GView.RowCount - 1
            GView.SetRowCellValue(cnt, colNovaNC, GView.GetRowCellValue(cnt, colNC))
        Next

    End Sub

    ''' <summary>
    ''' Looks up the cached warehouse price for the focused row by its (warehouse, Sifra) key, which
    ''' Rows.Find needs to be the table's primary key. The price is rounded to GZCijene decimals. A
    ''' missing row or a zero price leaves VPC untouched.
    ''' </summary>
    Private Sub cm_AzurirajVPC_Click(sender As Object, e As EventArgs) Handles cm_AzurirajVPC.Click
        Dim idsklad As Int16 = GView.GetFocusedRowCellValue(colSklad)
        Dim sifra As String = GView.GetFocusedRowCellValue(colSifra)
        Dim wVPC As Decimal = 0


        Dim row As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(New String() {idsklad, sifra})
        If Not row Is Nothing Then
            Try
                wVPC = row.Item("SKC_CIJENABEZ")
            Catch ex As Exception
                wVPC = 0
            End Try
        End If

        wVPC = FormatNumber(wVPC, GetFirma.GZCijene)
        If wVPC <> 0 Then GView.SetFocusedRowCellValue(colVPC, wVPC)

    End Sub

    ''' <summary>
    ''' Same lookup for every visible row. wVPC is reset on each pass so a miss does not carry over
    ''' the previous row's price.
    ''' </summary>
    Private Sub cm_AzurirajVPC_Svim_Click(sender As Object, e As EventArgs) Handles cm_AzurirajVPC_Svim.Click
        Dim wVPC As Decimal = 0

        Dim cnt As Integer = 0
        Dim row As DataRow
        Dim array(1) As String

        For cnt = 0 To GView.RowCount - 1

            wVPC = 0
            array(0) = GView.GetRowCellValue(cnt, colSklad)
            array(1) = GView.GetRowCellValue(cnt, colSifra)
            row = classCjenovnik.cacheSkladCijene.Rows.Find(array)
            If Not row Is Nothing Then
                Try
                    wVPC = row.Item("SKC_CIJENABEZ")
                Catch ex As Exception
                    wVPC = 0
                End Try
            End If

            wVPC = FormatNumber(wVPC, GetFirma.GZCijene)
            If wVPC <> 0 Then GView.SetRowCellValue(cnt, colVPC, wVPC)
        Next

    End Sub

    ''' <summary>
    ''' Spreads the focused row's global cost price (colgnc) to Nova NC of every row with the same
    ''' Sifra, unrounded. A zero price or an empty code changes nothing.
    ''' </summary>
    Private Sub GControl_DoubleClick(sender As Object, e As EventArgs) Handles GControl.DoubleClick
        Dim lastSifra As String = ""
        Dim lastNC As Decimal = 0
        Dim cnt2 As Integer = 0

        Try
            lastNC = GView.GetFocusedRowCellValue(colgnc)
            lastSifra = GView.GetFocusedRowCellValue(colSifra)
        Catch
            lastNC = 0
            lastSifra = ""
        End Try

        If lastNC <> 0 AndAlso lastSifra <> "" Then

            For cnt2 = 0 To GView.RowCount - 1
                If GView.GetRowCellValue(cnt2, colSifra) = lastSifra Then
                    GView.SetRowCellValue(cnt2, colNovaNC, lastNC)
                End If
            Next
        End If


    End Sub


    ''' <summary>
    ''' Spreads whatever Nova NC the focused row holds, for example a value the user typed, to all
    ''' rows with the same Sifra.
    ''' </summary>
    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs) Handles PictureEdit1.Click
        Dim lastSifra As String = ""
        Dim lastNC As Decimal = 0
        Dim cnt2 As Integer = 0

        Try
            lastNC = GView.GetFocusedRowCellValue(colNovaNC)
            lastSifra = GView.GetFocusedRowCellValue(colSifra)
        Catch
            lastNC = 0
            lastSifra = ""
        End Try

        If lastNC <> 0 AndAlso lastSifra <> "" Then

            For cnt2 = 0 To GView.RowCount - 1
                If GView.GetRowCellValue(cnt2, colSifra) = lastSifra Then
                    GView.SetRowCellValue(cnt2, colNovaNC, lastNC)
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' WinForms raises Click before DoubleClick, so the focused row's Nova NC is spread first. This
    ''' loop then applies every row's colgnc to its code, with the last row winning, no colulnc
    ''' fallback and no FMDec.
    ''' </summary>
    Private Sub PictureEdit1_DoubleClick(sender As Object, e As EventArgs) Handles PictureEdit1.DoubleClick

        Dim lastSifra As String = ""
        Dim lastNC As Decimal = 0
        Dim cnt As Integer = 0
        Dim cnt2 As Integer = 0

        For cnt = 0 To GView.RowCount - 1
            Try
                lastNC = GView.GetRowCellValue(cnt, colgnc)
                lastSifra = GView.GetRowCellValue(cnt, colSifra)
            Catch
                lastNC = 0
                lastSifra = ""
            End Try
            If lastNC <> 0 AndAlso lastSifra <> "" Then

                For cnt2 = 0 To GView.RowCount - 1
                    If GView.GetRowCellValue(cnt2, colSifra) = lastSifra Then
                        GView.SetRowCellValue(cnt2, colNovaNC, lastNC)
                    End If
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reposts the focused order with the new prices. isMulti suppresses the prompts, the report
    ''' preview, the list reload and the cache refresh, and moves the focus one row down after each
    ''' order.
    ''' </summary>
    Private Sub Snimi(Optional ByVal isMulti As Boolean = False)
        Dim cnt As Integer = 0

        Dim myDs As DataSet = New DataSet("DS")
        Dim myDt As DataTable = New DataTable("DT")
        Dim myDR As DataRow
        Dim VN As String = ""
        Dim BROJ As String = ""
        Dim DAT As Date
        Dim idStavke As Integer = 0
        Dim nNC As Decimal = 0
        Dim VPC As Decimal = 0

        ' The cbAzuzirajVPC and cbAzurirajNC values are passed to the service unchanged.
        If cbAzuzirajVPC.Checked Then
            If MsgBox("Označili ste i ažuriranje VPC. Ova opcija se ne preporučuje kod Faktura i Računa u VEL/MAL. Da li ste sigurni da želite nastaviti?", MsgBoxStyle.YesNo, "POTVRDA") = MsgBoxResult.No Then Exit Sub
        End If

        Try
            VN = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_VN).ToString
            BROJ = GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_NALOG).ToString
            DAT = CDate(GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, collGKM_DATNALOG))
        Catch

        End Try
        ' In multi mode the opening-balance document is skipped without a prompt. The focus then
        ' moves to the next row, as after a save.
        If VN = "POST" Then
            If isMulti Then
                myLoading = True
                GViewTree.ClearSelection()
                GViewTree.SelectRow(GViewTree.FocusedRowHandle + 1)
                GViewTree.FocusedRowHandle = GViewTree.FocusedRowHandle + 1
                PopulateGrid()
                myLoading = False
                Exit Sub
            End If
            If MsgBox("Ovo je nalog početnog stanja koji možda postoji u Glavnoj Knjizi. Ako je ovaj nalog pod drugim brojem obrišite ga iz Dnevnika GK nakon ove operacije. Da li ste sigurani da želite nastaviti", MsgBoxStyle.YesNo, "POTVRDA") = MsgBoxResult.No Then Exit Sub

        End If


        ' Sent table: item id, new cost price, and the VPC currently in the grid.
        myDt.Columns.Add("RMS_ID", GetType(Integer))
        myDt.Columns.Add("NOVA_NC", GetType(Decimal))
        myDt.Columns.Add("VPC", GetType(Decimal))

        ' Only changed rows go to the service. Example: NC 10 with Nova NC 10 is skipped, Nova NC
        ' 0 is skipped, and Nova NC 12 is sent.
        For cnt = 0 To GView.RowCount - 1
            'Kada promjena
            If GView.GetRowCellValue(cnt, colNC) <> GView.GetRowCellValue(cnt, colNovaNC) AndAlso GView.GetRowCellValue(cnt, colNovaNC) <> 0D Then
                myDR = myDt.NewRow

                idStavke = GView.GetRowCellValue(cnt, colStaID)
                nNC = GView.GetRowCellValue(cnt, colNovaNC)
                VPC = GView.GetRowCellValue(cnt, colVPC)

                myDR("RMS_ID") = idStavke
                myDR("NOVA_NC") = nNC
                myDR("VPC") = VPC
                myDt.Rows.Add(myDR)

            End If
        Next
        myDt.AcceptChanges()
        myDs.Tables.Add(myDt)

        Dim lastError As String = ""

        Dim myCloudRMServisi As New LineWin.CloudRMServisi.CloudRMServisiClient
        myCloudRMServisi.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudRMServisi.ClientCredentials.UserName.Password = gAutoLoginPassword
        myCloudRMServisi.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try
            myCloudRMServisi.UprosjecenjeNC_Uprosjeci(gFirmaGUID, myDs, VN, BROJ, DAT, gLanguage, cbAzuzirajVPC.Checked, cbAzurirajNC.Checked, lastError)
            myCloudRMServisi.Close()

            ' A "PORUKA:" prefix marks an informational message. In single mode it is shown and
            ' the reload is skipped. In multi mode it is ignored and processing continues. Any
            ' other text is treated as an error.
            If lastError <> "" Then
                If lastError.StartsWith("PORUKA:") Then
                    If Not isMulti Then
                        MsgBox(lastError, MsgBoxStyle.Information, "INFO")
                        Exit Sub
                    End If
                Else
                    GlobalServiceMessage("UprosjecenjeNC_Uprosjeci", "Service:" & lastError)
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            GlobalServiceMessage("UprosjecenjeNC_Uprosjeci", "Local:" & ex.ToString)
            Exit Sub
        End Try


        'Reload
        Dim stRow As Integer = 0
        Try
            stRow = GViewTree.FocusedRowHandle
        Catch
            stRow = 0
        End Try
        ' myLoading stops the focus change below from firing its own PopulateGrid, so the items
        ' load exactly once, at the explicit call.
        myLoading = True
        ' Multi mode keeps the list as it is so that row handles stay aligned with
        ' Multi_Knjizenje's loop. Single mode reloads it and keeps the same handle. If the posted
        ' order drops out of the reloaded list, that handle lands on the order that now occupies
        ' it.
        If isMulti = True Then
            stRow = stRow + 1
        Else
            PopulateNalozi()
        End If

        Try
            GViewTree.ClearSelection()
            GViewTree.SelectRow(stRow)
            GViewTree.FocusedRowHandle = stRow
        Catch
            stRow = 0
        End Try
        PopulateGrid()
        myLoading = False


        If Not ceBezPrint.Checked And Not isMulti Then
            ' The report is filtered by a quoted key made of VN, BROJ and the order date's year,
            ' joined with dashes.
            Dim report As New GKNaloziReport("'" & VN & "-" & BROJ & "-" & Year(DAT).ToString & "'", 1)

            Dim tool As New ReportPrintTool(report)

            tool.ShowRibbonPreview()

        End If

        ' Starts the warehouse price refresh on a pool thread with state 2, so the form does not
        ' wait for it.
        If Not isMulti Then ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf classCjenovnik.QueueSkladCijene_Stream), 2)


    End Sub

End Class
