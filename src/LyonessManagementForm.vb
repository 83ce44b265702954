''' <summary>
''' Windows form that lists a firm's receipt records fetched from a web service, lets the user
''' resend a record that is not yet synchronized, and keeps the grid layout and window geometry for
''' each user. The constructor restores any saved layout before Load sets the captions, binds the
''' grid and fills the options combo. Picking an option saves or resets the layout, opens the column
''' chooser, resizes the window or reloads the full record set. Resending reads the focused row,
''' shows a progress form held in fPom2Form, and runs a classLyoness job on a background thread.
''' LyonessPovratniInfo closes that progress form and, when the result is "OK", removes the matching
''' grid row.
''' </summary>
Public Class LyonessManagementForm

    ''' <summary>
    ''' Grid layout file in the user's Documents folder. SaveUserSettings writes it,
    ''' LoadUserSettings reads it only if it exists, and DeleteUserSettings removes it.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_LyonessForm_GV.xml"
    ''' <summary>
    ''' Set during Load so that binding the options combo does not run its EditValueChanged actions.
    ''' </summary>
    Dim isLoading As Boolean = False
    ''' <summary>
    ''' Holds the most recently started send thread; each resend replaces the reference.
    ''' </summary>
    Dim lyonessLiveThread As System.Threading.Thread

    Public Sub New()
        ' This call is mandatory by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()
    End Sub

    Private Sub LyonessManagementForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        isLoading = True

        Resursi()

        ' False requests the default record set; option 4 calls this with True to request all
        ' records.
        PopulateGrid(False)
        PopulateComboOpcije()

        SetHourGlass(False)
        isLoading = False
    End Sub

    Private Sub Resursi()
        Me.Text = "Lyoness Casback Management"

        btnIzlaz.Text = LR(56, 0)
        btnExport.Text = LR(3236, 0)
        lblTIP.Text = LR(3235, -1)

        colLYN_ID.Caption = "ID"
        colLYN_KARTICA.Caption = "Kartica"
        colLYN_DATUM_VRIJEME.Caption = LR(261, -1)
        colLYN_SYNC.Caption = "Sinhrononizovano"
        colLYN_SYNC_DATE.Caption = "Datum SYNC"
        colLYN_IMEFAJLA.Caption = "Lyoness broj računa"

        colRMZ_SKLADISTE.Caption = LR(1041, -1)
        colRMZ_DOK.Caption = LR(451, -1)
        colRMZ_DATDOK.Caption = LR(939, -1)
        colP_NAZIV.Caption = LR(495, -1)
        colRMZ_POS_KASA.Caption = LR(2091, -1)
        colMPV.Caption = LR(2032, -1)
        colSTORNO.Caption = "Storno"
        colRMZ_BF.Caption = "BF"
        colRMZ_RF.Caption = "RF"
        colBROJORIGINALRACUNA.Caption = "Orig.RN"
        cm_ponovoPosalji.Text = "Lyoness" & "-" & LR(3236, -1)
    End Sub

    ''' <summary>
    ''' The success flag is set only after Close returns. If the service call or Close throws,
    ''' Finally aborts the channel instead of leaving it open. A failure while binding happens after
    ''' success is set, so it is only reported and not aborted.
    ''' </summary>
    Private Sub PopulateGrid(jeLiSve As Boolean)
        Dim ds As DataSet = New DataSet("Lyoness")
        Dim success As Boolean = False

        Dim client As New CloudRMServisi7.CloudRMServisi7Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))

        Try
            If jeLiSve = True Then
                ds = client.LyonessPopulateGridManagementSve(gFirmaGUID)
            Else
                ds = client.LyonessPopulateGridManagement(gFirmaGUID)
            End If

            client.Close()
            success = True

            ' The old source is cleared before the new table is bound inside BeginInit/EndInit, so
            ' the grid rebuilds once from ds.Tables(0).
            GCC.DataSource = Nothing
            GCC.BeginInit()
            GCC.DataSource = ds.Tables(0)

            GCC.EndInit()
        Catch ex As Exception
            GlobalServiceMessage("LyonessManagement-PopulateGrid", ex.ToString)
        Finally
            If success = False Then
                client.Abort()
            End If
        End Try
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' IDs 0 to 4 must match the Case values in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As DataTable = New DataTable("Opcije")
        dt.Columns.Add("ID", System.Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", System.Type.GetType("System.String"))

        Dim dr As DataRow
        dr = dt.NewRow()
        dr.Item("ID") = 0
        dr.Item("Naziv") = LR(61, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow()
        dr.Item("ID") = 1
        dr.Item("Naziv") = LR(62, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow()
        dr.Item("ID") = 2
        dr.Item("Naziv") = LR(138, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow()
        dr.Item("ID") = 3
        dr.Item("Naziv") = LR(3233, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow()
        dr.Item("ID") = 4
        dr.Item("Naziv") = LR(2424, -1)
        dt.Rows.Add(dr)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col1 As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col1)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged
        ' After it runs, an option clears the edit value. That change raises this event again with
        ' Nothing, which the check below ignores, and the same option can then be picked again.
        If isLoading Then Exit Sub
        Dim vl As Object = cboOpcije.EditValue
        If vl IsNot Nothing Then
            Select Case vl.ToString
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
                Case "2"
                    ' The column chooser opens beside the grid's right edge, 300 pixels below the
                    ' grid's top.
                    gView.ColumnsCustomization(New Point(GCC.Width + Me.Left, Me.Top + GCC.Top + 300))
                Case "3"
                    AutoSizeForme()
                Case "4"
                    PopulateGrid(True)
            End Select

            cboOpcije.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Example: with a 1920x1040 working area, the form becomes 1880 wide in both cases. It is 840
    ''' high when the ribbon is expanded and 940 when the ribbon is minimized.
    ''' </summary>
    Private Sub AutoSizeForme()
        If fmain.RibonAplikacije.Minimized = False Then
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100 - 100
            Me.Location = New Point(20, 10)
        Else
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100
            Me.Location = New Point(20, 10)
        End If
    End Sub

    ''' <summary>
    ''' Window geometry is restored only when the layout file exists. The settings keys have the
    ''' form UserID|FormName|Size, matching the keys SaveUserSettings writes.
    ''' </summary>
    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            ' The grid must be initialized before its view can take a layout from XML.
            GCC.ForceInitialize()
            gView.RestoreLayoutFromXml(putDoXML)

            ' A missing or unconvertible setting makes this throw; the rest is skipped and
            ' designer values stay in effect.
            Try
                Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        ' Clearing the filter first keeps a temporary filter out of the saved layout. It also
        ' removes the filter from the grid that is on screen.
        gView.ClearColumnsFilter()
        gView.SaveLayoutToXml(putDoXML)
        Dim m_Setting As classUserSettings

        m_Setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        m_Setting.SettingName = "Size"
        m_Setting.Value1 = Me.ClientSize.Width
        m_Setting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(m_Setting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        m_Setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        m_Setting.SettingName = "Location"
        m_Setting.Value1 = Me.Location.X
        m_Setting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(m_Setting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        m_Setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        m_Setting.SettingName = "StartUp"
        m_Setting.Value1 = Me.StartPosition.Manual
        m_Setting.Value2 = Me.StartPosition.Manual
        GetUser.UserSettings.Save(m_Setting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            ' Closing the form lets the next open start from the designer layout. When no file
            ' exists, nothing happens and the form stays open.
            Me.Close()
        End If
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
    End Sub

    ''' <summary>
    ''' When rf is blank, the receipt number is built from dok; otherwise it is built from
    ''' originalBroj, and a blank bf then yields "ERROR". Example: dok "MP/12_3", skladiste 5, bf
    ''' "77" and blank rf give "MP123" &amp; 5 &amp; "_77", which is "MP1235_77".
    ''' </summary>
    Private Function PripremiBrojRacuna(dok As String, bf As String, originalBroj As String, rf As String, skladiste As Int16) As String
        Dim s As String = ""

        If String.IsNullOrWhiteSpace(rf) Then
            If String.IsNullOrWhiteSpace(bf) Then
                s = OcistiNaziv(dok) & skladiste
            Else
                s = OcistiNaziv(dok) & skladiste & "_" & bf
            End If
        Else
            If String.IsNullOrWhiteSpace(bf) Then
                s = "ERROR"
            Else
                s = OcistiNaziv(originalBroj) & skladiste & "_" & bf
            End If
        End If

        Return s
    End Function

    Friend Function OcistiNaziv(ulaz As String) As String
        ' A Nothing input throws here, so callers must pass a string.
        Dim str As String = ulaz.Replace("/", "")
        Return str.Replace("_", "")
    End Function

    ''' <summary>
    ''' Each part shorter than two digits gets a leading zero, so month 3 becomes "03". With dashes
    ''' the result is year-month-dayThour:minute:second with no fraction or zone; without dashes the
    ''' parts are simply concatenated.
    ''' </summary>
    Private Function XMLDatumVrijeme(Datum As Date, saCrticama As Boolean) As String
        Dim sReturn As String = ""

        If IsDBNull(Datum) = True Then
            sReturn = "2000-01-01T09:00:00.377"
        Else
            Dim sYear As String = CStr(Datum.Year)
            Dim sMonth As String = CStr(Datum.Month)
            Dim sDay As String = CStr(Datum.Day)
            Dim sHour As String = CStr(Datum.Hour)
            Dim sMin As String = CStr(Datum.Minute)
            Dim sSec As String = CStr(Datum.Second)

            If sYear.Length = 2 Then sYear = "20" & sYear
            If sMonth.Length = 1 Then sMonth = "0" & sMonth
            If sDay.Length = 1 Then sDay = "0" & sDay
            If sHour.Length = 1 Then sHour = "0" & sHour
            If sMin.Length = 1 Then sMin = "0" & sMin
            If sSec.Length = 1 Then sSec = "0" & sSec

            If saCrticama = True Then
                sReturn = sYear & "-" & sMonth & "-" & sDay & "T" & sHour & ":" & sMin & ":" & sSec
            Else
                sReturn = sYear & sMonth & sDay & sHour & sMin & sSec
            End If
        End If
        Return sReturn
    End Function

    Private Sub cm_ponovoPosalji_Click(sender As System.Object, e As System.EventArgs) Handles cm_ponovoPosalji.Click
        ' The two handle values checked here are grid sentinel handles, not data rows, so nothing
        ' is sent.
        If gView.FocusedRowHandle = Int32.MinValue Or gView.FocusedRowHandle = Int32.MinValue + 2 Then Exit Sub

        ' A firm with an empty LyonessID cannot send, so the menu does nothing.
        If GetFirma.LyonessID = "" Then Exit Sub

        ' STORNO must be non-null here, because CShort of DBNull throws; an empty LYN_SYNC counts as 0.
        Dim sendovano As Int16 = NullToInt16(gView.GetFocusedRowCellValue(Me.colLYN_SYNC))
        Dim tip As Int16 = CShort(gView.GetFocusedRowCellValue(Me.colSTORNO))

        ' Only unsynchronized rows are sent; for a synchronized row the click is silently ignored,
        ' in addition to the menu being disabled in ContextMenuStrip1_Opening.
        If sendovano = 0 Then
            Dim id As Integer = CInt(gView.GetFocusedRowCellValue(Me.colRMZ_ID))
            Dim kasa As Int16 = CShort(gView.GetFocusedRowCellValue(Me.colRMZ_POS_KASA))
            Dim skladiste As Int16 = CShort(gView.GetFocusedRowCellValue(Me.colRMZ_SKLADISTE))
            Dim bf As Object = gView.GetFocusedRowCellValue(Me.colRMZ_BF)

            ' The progress form is shown before the synchronous detail query so the user sees it
            ' while the UI thread is busy.
            Call PrikaziProgresFormu("Slanje računa u toku...molimo pričekajte")

            Dim rc As DataTable = New DataTable("Lyoness")

            rc = classRMSta.PopulateGridStaFakt(id)

            ' The form passes itself to classLyoness, which gives the job a reference back to this
            ' form.
            Dim lyo As New classLyoness(Me, rc, Me.Name, CStr(gView.GetFocusedRowCellValue(Me.colLYN_KARTICA)), CStr(gView.GetFocusedRowCellValue(Me.colRMZ_DOK)), CDate(gView.GetFocusedRowCellValue(Me.colRMZ_DATDOK)), False)

            ' STORNO 0 sends a normal receipt; any other value sends a storno, which also passes
            ' the row's BF value.
            If tip = 0 Then
                ' The lambda uses the focused row's cells as read when the menu is clicked.
                lyonessLiveThread = New System.Threading.Thread(Sub() lyo.ProcesirajRacun(id, kasa, skladiste))
                lyonessLiveThread.IsBackground = True
                lyonessLiveThread.Name = "ProcesiranjeRacuna"
                ' The apartment state must be requested before Start; TrySet returns False instead
                ' of throwing if it cannot be applied.
                lyonessLiveThread.TrySetApartmentState(Threading.ApartmentState.STA)
                lyonessLiveThread.Start()
            Else
                lyonessLiveThread = New System.Threading.Thread(Sub() lyo.ProcesirajStornoRacun(id, kasa, skladiste, CStr(bf)))
                lyonessLiveThread.IsBackground = True
                lyonessLiveThread.Name = "ProcesiranjeStornoRacuna"
                lyonessLiveThread.TrySetApartmentState(Threading.ApartmentState.STA)
                lyonessLiveThread.Start()
            End If
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' LYN_SYNC that is empty or 0 enables resend; any other value disables it.
        Dim sendovan As Int16 = NullToInt16(gView.GetRowCellValue(gView.FocusedRowHandle, Me.colLYN_SYNC))

        If sendovan = 0 Then
            cm_ponovoPosalji.Enabled = True
        Else
            cm_ponovoPosalji.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The progress form is closed for every result. A non-"OK" message is shown as a warning and
    ''' the grid is left unchanged.
    ''' </summary>
    Friend Sub LyonessPovratniInfo(zagID As Integer, sMsg As String)
        If Not fPom2Form Is Nothing Then fPom2Form.Close()

        If sMsg = "OK" Then
            Dim row_ind As Integer = -1
            For i As Integer = 0 To gView.DataRowCount - 1
                Dim v As Object = gView.GetRowCellValue(i, Me.colRMZ_ID)
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso CInt(v) = zagID Then
                    row_ind = i
                    Exit For
                End If
            Next
            ' If no visible data row has that RMZ_ID, nothing is removed.
            If row_ind < 0 Then Exit Sub
            ' The row removed is the one whose RMZ_ID matches zagID.
            gView.DeleteRow(row_ind)
        Else
            WarningMessage(sMsg)
        End If
    End Sub

    ''' <summary>
    ''' Stores the new form in fPom2Form, where LyonessPovratniInfo later finds it and closes it.
    ''' </summary>
    Private Sub PrikaziProgresFormu(Optional tekst As String = "Slanje računa u toku...molimo pričekajte")
        fPom2Form = New PomocnaShow2Form
        fPom2Form.SetCaption("Sinhronizacija")
        fPom2Form.SetDescription(tekst)
        fPom2Form.MdiParent = Me.MdiParent
        fPom2Form.Show()
        fPom2Form.BringToFront()

        ' The short sleep and DoEvents let the new form paint before the caller blocks the UI
        ' thread with further work.
        System.Threading.Thread.Sleep(20)

        Application.DoEvents()
    End Sub

End Class
