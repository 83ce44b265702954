' Shows the goods that had turnover in one warehouse up to a document date, lets the user set a
' new purchase price (NNC) per item, and posts a revaluation for those items. The caller assigns
' MySklad, MyDatum, MyZagID and SetRefreshCallback before showing the form. Load fills the lookups
' and restores the saved layout while isLoading suppresses the change handlers. The refresh button
' fills the grid. Choosing a control warehouse fills KNC, and the radio group copies one price
' column into NNC. The scale picture previews the effect, and Kreiraj posts every row whose NNC is
' non-zero.
Imports System.Threading

Public Class RevalorizacijaForm
    ''' <summary>
    ''' Set by the caller before the form is shown. MySklad and MyDatum feed the title, the grid
    ''' query and the revaluation call, and MyZagID is passed only to classRMSta.Revalorizacija.
    ''' </summary>
    Friend MySklad As Short = 0, MyDatum As Date, MyZagID As Integer = 0
    ''' <summary>
    ''' Invoked after a successful revaluation, with no null check, so the caller must assign it
    ''' before Kreiraj runs.
    ''' </summary>
    Friend SetRefreshCallback As RefreshDelegat
    ''' <summary>
    ''' Grid layout file with a fixed name in My Documents. It is not keyed by user ID, unlike the
    ''' size and location settings, which are stored per user.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_Revarolizacija_GV.xml"
    ''' <summary>
    ''' Stays True until Load finishes, so the EditValueChanged and SelectedIndexChanged handlers
    ''' ignore values set during setup.
    ''' </summary>
    Dim isLoading As Boolean = True
    Dim myTitle As String = ""

#Region "osnovno i resursi"

    ''' <summary>
    ''' Price columns use gNC decimals and the VPC column uses gZ decimals. The formats are set here
    ''' so they apply before any layout is restored.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        colNC.DisplayFormat.FormatString = "n" & gNC
        colVPC.DisplayFormat.FormatString = "n" & gZ
        colKNC.DisplayFormat.FormatString = "n" & gNC
        colNNC.DisplayFormat.FormatString = "n" & gNC
        colknnc.DisplayFormat.FormatString = "n" & gNC
        colulnc.DisplayFormat.FormatString = "n" & gNC
        colgulnc.DisplayFormat.FormatString = "n" & gNC
    End Sub
    Private Sub RevalorizacijaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set again here so that PopulateCBO, PopulateComboOpcije and the date assignments below
        ' do not trigger the handlers.
        isLoading = True
        ' The title is the localized caption plus the warehouse number and the document date.
        ' PictureEdit1_Click later appends the preview sum to it.
        myTitle = LR(3046, -1) & " - " & Me.MySklad & " (" & FormatDateTime(Me.MyDatum, DateFormat.ShortDate) & ")"
        Resursi()
        PopulateCBO()
        PopulateComboOpcije()
        LoadUserSettings()
        Dim myDateTime As DateTime
        ' The default start date is 2000-01-01, and the end date is the document date.
        ' PopulateGrid still passes MyDatum, not deDoDatum, as the end of the range.
        myDateTime = "2000-01-01"
        deOdDatum.EditValue = myDateTime
        deDoDatum.EditValue = Me.MyDatum
        isLoading = False
    End Sub
    Private Sub Resursi()
        Me.Text = Me.myTitle

        btnIzlaz.Text = LR(56, -1)
        btnKreiraj.Text = LR(508, -1)

        colSIFRA.Caption = LR(181, -1)
        colNAZIV.Caption = LR(336, -1)
        colJM.Caption = LR(1073, -1)
        colMarzaPos.Caption = LR(1035, -1) & " %"
        colVPC.Caption = LR(1215, -1)
        colNC.Caption = LR(2890, -1)
        colKNC.Caption = LR(2870, -1)
        colNNC.Caption = LR(2011, -1).ToUpper
        colknnc.Caption = LR(2891, -1)
        colulnc.Caption = LR(2892, -1)
        colgulnc.Caption = "Gl." & LR(2892, -1)
        colProizvodjac.Caption = LR(344, -1)

        colGrupa.Caption = LR(341, -1)
        colTAR_BROJ.Caption = LR(200, -1)
        colTAR_POSTO.Caption = LR(823, -1)
        colKATBR.Caption = LR(340, -1)
        colSaldo.Caption = LR(485, -1)
        colStanje.Caption = LR(921, -1)

        ' The radio items 0 to 5 map to the cases of CopyNC_NaGrid: zero, NC, KNC, ULNC, KNNC and
        ' global ULNC.
        rbNC.Properties.Items(0).Description = "0"
        rbNC.Properties.Items(1).Description = LR(2890, -1)
        rbNC.Properties.Items(2).Description = LR(2870, -1)
        rbNC.Properties.Items(3).Description = LR(2892, -1)
        rbNC.Properties.Items(4).Description = LR(2891, -1)
        rbNC.Properties.Items(5).Description = "Gl." & LR(2892, -1)

        lblSkladisteKontrolno.Text = LR(2871, -1) & ":"

        Dim myTip As New System.Text.StringBuilder
        myTip.Append("Ovaj prozor služi za kontrolu, usklađivanje i analizu nabavnih cijena i ostalih vrijednosti na određenom skladištu/prodavnici. ")
        myTip.Append("Svim ariklima kojima postavite novu NC različitu od nula će biti usklađeni ")
        myTip.Append("prema toj novoj NC. Za lakši rad možete selektirati kontolno skladište iz padajuće liste kontolnih skladišta, kao i ")
        myTip.Append("kopirati neke od ponuđenih nabavnih cijena u Novu NC (Cijenovnik NC, Kontrolna NC, Knjigovodstvena NC, Ulazna NC, Globalna Ulazna NC, Auto). ")
        myTip.Append("Ovdje se prikazuju samo artikli i vlastiti proizvodi koji su imali promet na ovom skladištu/prodavnici. ")
        myTip.Append("Budite pažljivi oko datuma dokumenta jer usklađenje će uzeti knjigovodstveno stanje i uskladiti ga samo do ")
        myTip.Append("datuma ovog dokumenta (Zaglavlje). ")
        myTip.Append("Možete i kliknuti na sličicu vage da bi dobili tekući efekat usklađenja. Samo knjiženi dokumenti će biti uzeti u obzir.")


        Me.lblTIP.Text = myTip.ToString


        Me.lblOdDatum.Text = LR(568, -1)
        Me.lblDoDatum.Text = LR(104, -1)

        Me.ceAzurirajIprodCujene.Text = LR(3331, -1)
        Me.cePS.Text = LR(617, -1)
    End Sub

#End Region
    ''' <summary>
    ''' Loads the grid from classRMSta.Revalorizacija_PopulateGrid for this warehouse, ending at
    ''' MyDatum and starting at the from-date.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim mytbl As New DataTable
        Dim pdate As Date

        ' An empty from-date falls back to 2000-01-01 and is written back to the editor, so the
        ' user sees the date that was used.
        If Me.deOdDatum.EditValue Is Nothing OrElse Me.deOdDatum.Text = "" Then
            pdate = "2000-01-01"
            Me.deOdDatum.EditValue = pdate
        Else
            pdate = CType(Me.deOdDatum.EditValue, Date)
        End If
        Dim s As String = ""
        ' The fourth argument is "1" when cePS is checked and an empty string otherwise.
        If cePS.Checked = True Then
            s = "1"
        End If

        mytbl = classRMSta.Revalorizacija_PopulateGrid(Me.MySklad, Me.MyDatum, pdate, s).Tables(0)

        GControl.DataSource = mytbl
        mytbl.Dispose()
    End Sub
    ''' <summary>
    ''' Fills the control-warehouse lookup, which shows SKL_NAZIV and returns SKL_ID. PopulateKNC
    ''' uses that ID in its row filter.
    ''' </summary>
    Private Sub PopulateCBO()
        Me.LookUpSkladisteKontrolno.Properties.DataSource = classSklad.PopulateLookupSklad(0, -1)
        Me.LookUpSkladisteKontrolno.Properties.ValueMember = "SKL_ID"
        Me.LookUpSkladisteKontrolno.Properties.DisplayMember = "SKL_NAZIV"
        Dim LookUpColumnInfoSklad As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        Me.LookUpSkladisteKontrolno.Properties.Columns.Add(LookUpColumnInfoSklad)
    End Sub
    ''' <summary>
    ''' Builds the options list: ID 0 saves the layout, 1 deletes it and 2 opens the column chooser.
    ''' The handler switches on these IDs as strings.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim mytbl As New DataTable("Opcije")
        mytbl.Columns.Add("ID", Type.GetType("System.Int16"))
        mytbl.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim myrow As DataRow
        myrow = mytbl.NewRow
        myrow("ID") = 0
        myrow("Naziv") = LR(61, -1)
        mytbl.Rows.Add(myrow)
        myrow = mytbl.NewRow
        myrow("ID") = 1
        myrow("Naziv") = LR(62, -1)
        mytbl.Rows.Add(myrow)
        myrow = mytbl.NewRow
        myrow("ID") = 2
        myrow("Naziv") = LR(138, -1)
        mytbl.Rows.Add(myrow)
        myrow = mytbl.NewRow

        Me.cboOpcije.Properties.DataSource = mytbl
        Me.cboOpcije.Properties.DisplayMember = "Naziv"
        Me.cboOpcije.Properties.ValueMember = "ID"
        Dim LookUpColumnInfo As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(LookUpColumnInfo)
    End Sub


    Private Sub cboOpcije_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim s As Object = Me.cboOpcije.EditValue
        If Not s Is Nothing Then
            ' EditValue is matched through ToString, so the Int16 IDs compare as "0", "1" and "2".
            Select Case s.ToString
                Case "0"
                    Me.SaveUserSettings()
                Case "1"
                    Me.DeleteUserSettings()
                Case "2"
                    ' The column chooser opens to the right of the grid, offset 300 pixels down
                    ' from the grid's top.
                    GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
            End Select
            ' Clearing the value lets the same option be picked again. The change event this
            ' raises sees Nothing and does nothing.
            Me.cboOpcije.EditValue = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Runs only when the layout file exists. Size, location and start position are then read from
    ''' user settings under keys of the form UserID|FormName|Size.
    ''' </summary>
    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            ' Forces the grid to initialize so its columns exist before the XML layout is applied
            ' to them.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            ' Any failure while reading the settings is swallowed, and the form keeps its designer
            ' size and position.
            Try
                Me.StartPosition = CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1, System.Windows.Forms.FormStartPosition)
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub SaveUserSettings()
        ' The column filter is cleared before saving, so a temporary filter is not stored in the
        ' layout.
        GView.ClearColumnsFilter()
        GView.SaveLayoutToXml(putDoXML)
        Dim MySetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)

        MySetting.SettingName = "Size"
        MySetting.Value1 = Me.ClientSize.Width
        MySetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(MySetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        MySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        MySetting.SettingName = "Location"
        MySetting.Value1 = Me.Location.X
        MySetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(MySetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        MySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        MySetting.SettingName = "StartUp"
        ' StartUp is stored as 0, which is FormStartPosition.Manual. On the next load the restored
        ' Location is therefore honoured.
        MySetting.Value1 = 0
        MySetting.Value2 = 0
        GetUser.UserSettings.Save(MySetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    ''' <summary>
    ''' The file is deleted and the form closed only if a layout file exists. Otherwise nothing
    ''' happens.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Fills the KNC column from a copy of the cached warehouse prices for the selected control
    ''' warehouse. Working on the copy leaves the shared cache and its view untouched.
    ''' </summary>
    Private Sub PopulateKNC()
        Dim mytbl As New DataTable

        mytbl = classCjenovnik.cacheSkladCijene.Copy
        Dim dv As New DataView(mytbl)
        ' The selected SKL_ID is concatenated straight into the filter, which also drops rows with
        ' ART_VRSTA 347.
        dv.RowFilter = "SKC_SKLADISTE=" & Me.LookUpSkladisteKontrolno.EditValue & " AND ART_VRSTA<>347 "
        ' Compares every grid row with the filtered rows and stops at the first SKC_SIFRA match. A
        ' grid row with no match keeps its previous KNC.
        For i As Integer = 0 To GView.RowCount - 1
            For j As Integer = 0 To dv.Count - 1
                If GView.GetRowCellValue(i, colSIFRA) = dv(j).Item("SKC_SIFRA") Then
                    GView.SetRowCellValue(i, colKNC, FormatNumber(dv(j).Item("SKC_NC"), gNC))
                    Exit For
                End If
            Next
        Next
        mytbl.Dispose()
        dv.Dispose()
    End Sub


    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnKreiraj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKreiraj.Click
        Me.Kreiraj()
    End Sub
    Private Sub LookUpSkladisteKontrolno_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LookUpSkladisteKontrolno.EditValueChanged
        If Me.isLoading Then Exit Sub
        If Not Me.LookUpSkladisteKontrolno.EditValue Is Nothing Then
            PopulateKNC()
        End If
    End Sub
    Private Sub rbNC_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbNC.SelectedIndexChanged
        If Me.isLoading Then Exit Sub
        CopyNC_NaGrid()
    End Sub
    ''' <summary>
    ''' Copies the price column chosen in rbNC into NNC for every visible grid row. Value 0 resets
    ''' all of them to zero.
    ''' </summary>
    Private Sub CopyNC_NaGrid()
        Dim i As Integer
        Select Case Me.rbNC.EditValue
            Case 0
                For i = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(i, colNNC, FormatNumber(0, gNC))
                Next
            Case 1
                For i = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(i, colNNC, GView.GetRowCellValue(i, colNC))
                Next
            Case 2
                For i = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(i, colNNC, GView.GetRowCellValue(i, colKNC))
                Next
            Case 3
                For i = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(i, colNNC, GView.GetRowCellValue(i, colulnc))
                Next
            Case 4
                For i = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(i, colNNC, GView.GetRowCellValue(i, colknnc))
                Next
            Case 5
                For i = 0 To GView.RowCount - 1
                    GView.SetRowCellValue(i, colNNC, GView.GetRowCellValue(i, colgulnc))
                Next
            ' Value 6 picks the source per row: NC when ISKALK is 0, and the global ULNC
            ' otherwise.
            Case 6
                For i = 0 To GView.RowCount - 1
                    If GView.GetRowCellValue(i, colISKALK) = 0 Then
                        GView.SetRowCellValue(i, colNNC, GView.GetRowCellValue(i, colNC))
                    Else
                        Me.GView.SetRowCellValue(i, colNNC, GView.GetRowCellValue(i, colgulnc))
                    End If
                Next
        End Select
        ' After any choice other than zero, rows left at 0 are filled from the fallback chain in
        ' DodatnoKopiranjeZaNule.
        If Me.rbNC.EditValue <> 0 Then
            Me.DodatnoKopiranjeZaNule()
        End If

    End Sub
    ''' <summary>
    ''' For each row whose NNC is 0, takes the first non-zero value among global ULNC, ULNC and NC.
    ''' For example, 0, 4.20 and 5.00 give 4.20. If all three are 0, the row stays 0 and Kreiraj
    ''' skips it.
    ''' </summary>
    Private Sub DodatnoKopiranjeZaNule()
        Dim i As Integer
        Dim db As Decimal = 0
        For i = 0 To GView.RowCount - 1
            If GView.GetRowCellValue(i, colNNC) = 0D Then
                db = GView.GetRowCellValue(i, colgulnc)
                If db = 0 Then
                    db = GView.GetRowCellValue(i, colulnc)
                    If db = 0 Then
                        db = GView.GetRowCellValue(i, colNC)
                    End If
                End If
                If db <> 0 Then
                    ' The value is formatted with the company's purchase-price decimals,
                    ' GetFirma.GNabCijena, rather than gNC.
                    GView.SetRowCellValue(i, colNNC, FormatNumber(db, GetFirma.GNabCijena))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Previews the effect of the revaluation without posting it. Each row with a non-zero NNC
    ''' contributes Stanje × NNC − Saldo.
    ''' </summary>
    Private Sub PictureEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.Click
        Dim i As Integer = 0, suma As Decimal = 0, KO As Decimal = 0, staraV As Decimal = 0, novaV As Decimal = 0
        Dim s As String
        For i = 0 To GView.RowCount - 1
            If GView.GetRowCellValue(i, colNNC) <> 0D Then
                s = CStr(GView.GetRowCellValue(i, colSIFRA))
                KO = 0
                staraV = CDec(GView.GetRowCellValue(i, colStanje))
                novaV = CDec(GView.GetRowCellValue(i, colSaldo))
                ' With Stanje 0, the row contributes −Saldo. Otherwise, for example, Stanje 10,
                ' NNC 2.50 and Saldo 20 give 10 × 2.50 − 20 = 5.
                If staraV = 0 Then
                    KO = -novaV
                Else
                    KO = staraV * GView.GetRowCellValue(i, colNNC) - novaV
                End If
                ' The running total goes through FMDec with 2 after every row and is shown in the
                ' title with two decimals.
                suma = FMDec(suma + KO, 2)
            End If

        Next
        Me.Text = Me.myTitle & " -> " & FormatNumber(suma, 2)
    End Sub

    ''' <summary>
    ''' Sends only the rows with a non-zero NNC, in a DataSet named DS holding table DT, to
    ''' classRMSta.Revalorizacija. Each row carries the code, the new NC, VPC, MPC, the tariff and
    ''' the tax percentage taken from the grid.
    ''' </summary>
    Private Sub Kreiraj()
        Dim myds As New DataSet("DS")
        Dim mytbl As New DataTable("DT")
        mytbl.Columns.Add("SIFRA", GetType(String))
        mytbl.Columns.Add("NC", GetType(Decimal))
        mytbl.Columns.Add("VPC", GetType(Decimal))
        mytbl.Columns.Add("MPC", GetType(Decimal))
        mytbl.Columns.Add("TARIFA", GetType(String))
        mytbl.Columns.Add("POREZPOS", GetType(Decimal))
        Dim x As DataRow
        Dim i As Integer
        For i = 0 To GView.RowCount - 1
            If GView.GetRowCellValue(i, colNNC) <> 0D Then
                x = mytbl.NewRow
                x("SIFRA") = GView.GetRowCellValue(i, colSIFRA)
                x("NC") = GView.GetRowCellValue(i, colNNC)
                x("VPC") = GView.GetRowCellValue(i, colVPC)
                x("MPC") = GView.GetRowCellValue(i, colMPC)
                x("TARIFA") = GView.GetRowCellValue(i, colTAR_BROJ)
                x("POREZPOS") = GView.GetRowCellValue(i, colTAR_POSTO)
                mytbl.Rows.Add(x)
            End If
        Next
        myds.Tables.Add(mytbl)

        Dim err As String = ""
        Dim mys As Short = 0
        ' Passed as 1 when the retail prices should be updated as well, and 0 otherwise.
        If ceAzurirajIprodCujene.Checked Then
            mys = 1
        End If
        err = classRMSta.Revalorizacija(MyZagID, MySklad, MyDatum, myds, mys)
        myds.Dispose()
        ' A non-empty string from the server call is an error message. It is shown, and the form
        ' stays open with the grid unchanged.
        If err <> "" Then
            WarningMessage(err)
            Exit Sub
        End If
        ' Only after a successful post, the cached warehouse prices are reloaded on a thread-pool
        ' thread with state 2. The caller is then told to refresh and the form closes.
        ThreadPool.QueueUserWorkItem(AddressOf classCjenovnik.QueueSkladCijene_Stream, 2)
        SetRefreshCallback()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking refresh reloads the grid from the database. Any NNC or KNC values typed or copied
    ''' earlier are lost.
    ''' </summary>
    Private Sub cmdOsvjezi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOsvjezi.Click
        PopulateGrid()
    End Sub
End Class
