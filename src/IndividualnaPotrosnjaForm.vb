''' <summary>
''' Shows objects in one grid, the meters of the focused object in a second grid, and per-period
''' reading rows in a third, and lets the user add a period, edit a row's readings, delete a row and
''' print the rows. On load, Resursi sets captions and hides unused reading fields for the chosen
''' MyTipPotrosnje; the objects come from classRealObjekti, and the meters and rows come from a
''' CloudRealEstate service client keyed by the focused object ID and the focused meter. Each
''' service call follows one pattern: set credentials and endpoint, call, Close, set DataOK, and
''' Abort in Finally if anything threw before that. isLoading keeps the focus-change handlers from
''' reloading while grids are being filled. isLockedWindow marks the edit panel as open, and while
''' it is set the print and exit buttons act as save and cancel. MyTipPotrosnje must be set before
''' the form loads, because Resursi and the grid, info and new-period calls all read it.
''' </summary>
Public Class IndividualnaPotrosnjaForm

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The chosen value is passed to the service as the consumption type, and Resursi uses it to
    ''' decide which reading columns, labels and editors are shown. Promet and Godisnji also change
    ''' which other controls appear.
    ''' </summary>
    Public Enum TipPotrosnje
        Struja = 0
        Voda = 1
        Plin = 2
        ToplaVoda = 3
        Grijanje = 4
        Hladjenje = 5
        LozUlje = 6
        Promet = 7
        Godisnji = 8
    End Enum

    ''' <summary>
    ''' Path of a grid layout XML file in the current user's Documents folder.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_IndividualnaPotrosnjaForm_GV.xml"

    ''' <summary>
    ''' Nothing in this class assigns it, so it stays Struja (0) unless it is set before Load runs.
    ''' </summary>
    Friend MyTipPotrosnje As TipPotrosnje

    ''' <summary>
    ''' True while the GPStavka edit panel is open. btnPrintaj_Click and btnIzlaz_Click check it to
    ''' decide between save or cancel and print or close.
    ''' </summary>
    Dim isLockedWindow As Boolean
    Dim isNew As Boolean
    ''' <summary>
    ''' True during Load and while PopulateGrid runs from an object change, so that the
    ''' FocusedRowChanged handlers do not start further service calls.
    ''' </summary>
    Dim isLoading As Boolean

    ''' <summary>
    ''' Row handle saved by Izmjeni and Brisi. Brisi uses it to remove the deleted row and then
    ''' select the row above it.
    ''' </summary>
    Dim myRowIndex As Integer
    Dim MyID As Guid = New Guid

    Dim dsObjekti As DataSet = New DataSet
    Dim dvManagerObjekti As DataViewManager
    Dim dvObjekti As DataView

    Dim MyTip As String = LR(541, -1)
    Dim MyTip2 As String = LR(541, -1)


    ''' <summary>
    ''' The order matters. Resursi runs first so the Godisnji lookups exist before any data is
    ''' shown. Objects load before meters and rows because both of those read the focused object
    ''' row. Meters load before rows because PopulateGrid reads the focused meter. isLoading covers
    ''' the whole sequence, so focus changes raised by rebinding do not trigger extra loads.
    ''' </summary>
    Private Sub IndividualnaPotrošnjaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        isLoading = True

        Resursi()
        PopulateGridObjekti()
        PopulateGridBrojila()
        PopulateGrid()
        isLockedWindow = False
        ButtonsEnabled()

        isLoading = False

    End Sub

    ''' <summary>
    ''' Sets localized captions and then adapts the layout to MyTipPotrosnje. The Struja case keeps
    ''' all five reading columns. Most other types keep only the first reading. Promet keeps two
    ''' readings and hides the device column. Godisnji hides the month, swaps the second numeric
    ''' editor for a lookup, and fills the lookups first.
    ''' </summary>
    Private Sub Resursi()

        col_ObjekatID.Caption = LR(369, -1)
        col_ObjekatNaziv.Caption = LR(2693, -1)
        colBROJILO.Caption = LR(542, -1)

        col_ID.Caption = "ID"
        col_Mjesec.Caption = LR(813, -1)
        col_Godina.Caption = LR(853, -1)
        col_Uredjaj.Caption = LR(542, -1)
        col_Ugovor.Caption = LR(2401, -1)
        col_Poslovni.Caption = LR(2849, -1)
        col_Partner.Caption = LR(524, -1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        GPNew.Text = LR(157, -1)
        lblMjesec.Text = LR(813, -1)
        lblGodina.Text = LR(853, -1)

        btnNewCancel.Text = LR(15, -1)
        btnNewSave.Text = LR(16, -1)

        Select Case MyTipPotrosnje
            Case TipPotrosnje.Struja
                Me.Text = LR(541, -1) & "-" & LR(549, -1)
                col_Stanje.Caption = "VT1 " & LR(921, -1)
                col_Stanje2.Caption = "MT1 " & LR(921, -1)
                col_Stanje3.Caption = "kW " & LR(921, -1)
                col_Stanje4.Caption = "VT2 " & LR(921, -1)
                col_Stanje5.Caption = "MT2 " & LR(921, -1)

                lblStanje.Text = LR(921, -1) & " VT1"
                lblStanje2.Text = LR(921, -1) & " MT1"
                lblStanje3.Text = LR(921, -1) & " kW"
                lblStanje4.Text = LR(921, -1) & " VT2"
                lblStanje5.Text = LR(921, -1) & " MT2"

            Case TipPotrosnje.Voda
                Me.Text = LR(541, -1) & "-" & LR(548, -1)
                col_Stanje.Caption = LR(921, -1) & " m3"
                col_Stanje2.Visible = False
                col_Stanje3.Visible = False
                col_Stanje4.Visible = False
                col_Stanje5.Visible = False

                lblStanje.Text = LR(921, -1) & " m3"
                lblStanje2.Visible = False
                lblStanje3.Visible = False
                lblStanje4.Visible = False
                lblStanje5.Visible = False

                ceStanje2.Visible = False
                ceStanje3.Visible = False
                ceStanje4.Visible = False
                ceStanje5.Visible = False

            Case TipPotrosnje.Plin
                Me.Text = LR(541, -1) & "-" & LR(550, -1)
                col_Stanje.Caption = LR(921, -1) & " m3"
                col_Stanje2.Visible = False
                col_Stanje3.Visible = False
                col_Stanje4.Visible = False
                col_Stanje5.Visible = False

                lblStanje.Text = LR(921, -1) & " m3"
                lblStanje2.Visible = False
                lblStanje3.Visible = False
                lblStanje4.Visible = False
                lblStanje5.Visible = False

                ceStanje2.Visible = False
                ceStanje3.Visible = False
                ceStanje4.Visible = False
                ceStanje5.Visible = False

            Case TipPotrosnje.ToplaVoda
                Me.Text = LR(541, -1) & "-" & LR(551, -1)
                col_Stanje.Caption = LR(921, -1) & " m3"
                col_Stanje2.Visible = False
                col_Stanje3.Visible = False
                col_Stanje4.Visible = False
                col_Stanje5.Visible = False

                lblStanje.Text = LR(921, -1) & " m3"
                lblStanje2.Visible = False
                lblStanje3.Visible = False
                lblStanje4.Visible = False
                lblStanje5.Visible = False

                ceStanje2.Visible = False
                ceStanje3.Visible = False
                ceStanje4.Visible = False
                ceStanje5.Visible = False

            Case TipPotrosnje.Grijanje
                Me.Text = LR(541, -1) & "-" & LR(1245, -1)
                col_Stanje.Caption = LR(921, -1) & " kW"
                col_Stanje2.Visible = False
                col_Stanje3.Visible = False
                col_Stanje4.Visible = False
                col_Stanje5.Visible = False

                lblStanje.Text = LR(921, -1) & " kW"
                lblStanje2.Visible = False
                lblStanje3.Visible = False
                lblStanje4.Visible = False
                lblStanje5.Visible = False

                ceStanje2.Visible = False
                ceStanje3.Visible = False
                ceStanje4.Visible = False
                ceStanje5.Visible = False

            Case TipPotrosnje.Hladjenje
                Me.Text = LR(541, -1) & "-" & LR(1246, -1)
                col_Stanje.Caption = LR(921, -1) & " kW"
                col_Stanje2.Visible = False
                col_Stanje3.Visible = False
                col_Stanje4.Visible = False
                col_Stanje5.Visible = False

                lblStanje.Text = LR(921, -1) & " kW"
                lblStanje2.Visible = False
                lblStanje3.Visible = False
                lblStanje4.Visible = False
                lblStanje5.Visible = False

                ceStanje2.Visible = False
                ceStanje3.Visible = False
                ceStanje4.Visible = False
                ceStanje5.Visible = False

            Case TipPotrosnje.LozUlje
                Me.Text = LR(541, -1) & "-" & LR(1247, -1)
                col_Stanje.Caption = LR(921, -1) & " lit"
                col_Stanje2.Visible = False
                col_Stanje3.Visible = False
                col_Stanje4.Visible = False
                col_Stanje5.Visible = False

                lblStanje.Text = LR(921, -1) & " lit"
                lblStanje2.Visible = False
                lblStanje3.Visible = False
                lblStanje4.Visible = False
                lblStanje5.Visible = False

                ceStanje2.Visible = False
                ceStanje3.Visible = False
                ceStanje4.Visible = False
                ceStanje5.Visible = False

            ' The second reading is captioned "%", and its editor ceStanje2 stays visible for
            ' numeric entry. The first reading is labelled with the firm's domestic currency from
            ' GetFirma.DomVal.
            Case TipPotrosnje.Promet
                Me.Text = LR(604, -1) & " Manager"
                col_Stanje.Caption = LR(604, -1) & " " & GetFirma.DomVal
                col_Stanje2.Caption = "%"
                col_Stanje3.Visible = False
                col_Stanje4.Visible = False
                col_Stanje5.Visible = False

                lblStanje.Text = LR(604, -1) & " " & GetFirma.DomVal
                lblStanje2.Text = "%"
                lblStanje3.Visible = False
                lblStanje4.Visible = False
                lblStanje5.Visible = False

                ceStanje3.Visible = False
                ceStanje4.Visible = False
                ceStanje5.Visible = False

                col_Uredjaj.Visible = False

            ' POpulateCBOUsluga runs before the lookups are made visible so they already have
            ' data. The month is hidden and forced to 0. The year spinner starts at 1 rather than
            ' a calendar year, in line with Novi, which limits it to 0–50 for this type. lblMjesec
            ' is relabelled to sit beside cboVrstaUsluge.
            Case TipPotrosnje.Godisnji
                POpulateCBOUsluga()
                Me.Text = LR(2862, -1) & " Manager"
                col_Stanje.Caption = LR(709, -1)
                col_Stanje2.Caption = "%/" & GetFirma.DomVal
                col_Stanje3.Visible = False
                col_Stanje4.Visible = False
                col_Stanje5.Visible = False

                lblStanje.Text = LR(709, -1)
                lblStanje2.Visible = False
                lblStanje3.Visible = False
                lblStanje4.Visible = False
                lblStanje5.Visible = False

                ceStanje2.Visible = False
                ceStanje3.Visible = False
                ceStanje4.Visible = False
                ceStanje5.Visible = False

                col_Mjesec.Visible = False
                seMjesec.Visible = False
                seMjesec.EditValue = 0

                seGodina.Value = 1

                col_Uredjaj.Caption = LR(347, -1)

                lblUsluga.Text = LR(347, -1)
                lblUsluga.Visible = True
                cboUsluga.Visible = True

                ' BringToFront draws the lookup above any sibling control it overlaps in the same
                ' container.
                cboVrstaUsluge.BringToFront()
                cboVrstaUsluge.Visible = True

                lblMjesec.Visible = True
                lblMjesec.Text = "%/" & GetFirma.DomVal

                lblStanje2.Text = "%/" & GetFirma.DomVal
                lblStanje2.Visible = True

                cboVrstaUsluge2.Visible = True

        End Select

    End Sub

    ''' <summary>
    ''' Edit, delete and print are enabled only when the rows grid has at least one row. Izmjeni and
    ''' Brisi also check these Enabled flags, so this gates the keyboard and double-click paths too.
    ''' It is called again after every reload, delete and save.
    ''' </summary>
    Private Sub ButtonsEnabled()

        If GVStavke.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' An empty condition string is passed to classRealObjekti.PopulateGrid. The grid is bound to a
    ''' DataView over the first returned table, created through a DataViewManager.
    ''' </summary>
    Private Sub PopulateGridObjekti()

        Dim strUslov As String = ""

        dsObjekti = classRealObjekti.PopulateGrid(strUslov)

        dvManagerObjekti = New DataViewManager(dsObjekti)
        dvObjekti = dvManagerObjekti.CreateDataView(dsObjekti.Tables(0))
        GCObjekti.DataSource = dvObjekti

    End Sub

    ''' <summary>
    ''' Loads the meters of the focused object. The service also receives the consumption type and
    ''' language. A synthetic "-SVA-" row is appended, which PopulateGrid treats as "no meter
    ''' filter".
    ''' </summary>
    Private Sub PopulateGridBrojila()

        Dim GV As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GCObjekti.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim MyBrojID As String = CType(GV.GetRowCellValue(GV.FocusedRowHandle, col_ObjekatID), String)

        ' For a String, VB's = Nothing is also true for an empty string. A null cell and an empty
        ' object ID therefore both end the method here.
        If MyBrojID = Nothing Then
            GCStavke.DataSource = Nothing
            Exit Sub
        End If

        Dim dTableStavke As DataTable = New DataTable

        Dim Brojilo As String = ""
        Dim DataOK As Boolean = False

        ' DataOK becomes True only after Close succeeds. If the call or Close throws, Finally
        ' calls Abort so the faulted channel is discarded rather than left open.
        Dim client As New CloudRealEstate.CloudRealClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        Try
            dTableStavke = client.IndividualnaPotrosnja_PopulateGridBrojila(gFirmaGUID, MyBrojID, MyTipPotrosnje, gLanguage, Brojilo).Tables(0)
            client.Close()
            DataOK = True
            ' Brojilo is passed in empty and read back after the call. Any text in it is shown as
            ' a service message, and the meter grid keeps its previous binding.
            If Brojilo <> "" Then
                GlobalServiceMessage("IndividualnaPotrosnja_PopulateGridBrojila", Brojilo)
                Exit Sub
            End If

        Catch ex As Exception
            GlobalServiceMessage("IndividualnaPotrosnja_PopulateGridBrojila", ex.ToString)
            Exit Sub
        Finally
            If Not DataOK Then
                client.Abort()
            End If
        End Try


        Dim dRow As DataRow

        ' The "-SVA-" row goes at the end of the returned meters. AcceptChanges marks it as
        ' unchanged, so the table carries no pending edits.
        dRow = dTableStavke.NewRow()
        dRow.Item("BROJILO") = "-SVA-"
        dTableStavke.Rows.Add(dRow)
        dTableStavke.AcceptChanges()

        GCBrojilo.DataSource = dTableStavke
        dTableStavke.Dispose()

        ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Loads the reading rows for the focused object, filtered by the focused meter. For example,
    ''' if "-SVA-" is focused, or the meter cell is null, Brojilo becomes "" and the service is
    ''' asked for all meters. A non-empty UredjajInfo returned by the call is shown, and the rows
    ''' grid keeps its previous data.
    ''' </summary>
    Private Sub PopulateGrid()

        Dim GV As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GCObjekti.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim MyBrojID As String = CType(GV.GetRowCellValue(GV.FocusedRowHandle, col_ObjekatID), String)

        If MyBrojID = Nothing Then
            GCStavke.DataSource = Nothing
            Exit Sub
        End If

        Dim dTableStavke As DataTable = New DataTable

        Dim Brojilo As String = ""

        ' With an empty meter grid the filter stays "", so all rows of the object are requested.
        If GVBrojilo.RowCount > 0 Then
            Brojilo = NullToPrazno(GVBrojilo.GetFocusedRowCellValue(colBROJILO)).Trim
            If Brojilo = "-SVA-" Then Brojilo = ""
        End If

        Dim UredjajInfo As String = ""
        Dim DataOK As Boolean = False

        Dim client As New CloudRealEstate.CloudRealClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        Try
            dTableStavke = client.IndividualnaPotrosnja_PopulateGrid(gFirmaGUID, MyBrojID, MyTipPotrosnje, gLanguage, Brojilo, UredjajInfo).Tables(0)
            client.Close()
            DataOK = True
            If UredjajInfo <> "" Then
                GlobalServiceMessage("IndividualnaPotrosnja_PopulateGrid", UredjajInfo)
                Exit Sub
            End If

        Catch ex As Exception
            GlobalServiceMessage("IndividualnaPotrosnja_PopulateGrid", ex.ToString)
            Exit Sub
        Finally
            If Not DataOK Then
                client.Abort()
            End If
        End Try

        ' For Godisnji, IP_STANJE2 holds a numeric kind flag, which is turned into display text
        ' here. A flag of 0 becomes "%", and any other value becomes the domestic currency symbol.
        ' Izmjeni later reads "%" back as lookup value 0 and anything else as 1.
        If MyTipPotrosnje = TipPotrosnje.Godisnji Then
            For i = 0 To dTableStavke.Rows.Count - 1
                If CInt(dTableStavke.Rows(i).Item("IP_STANJE2")) = 0 Then
                    dTableStavke.Rows(i).Item("IP_STANJE2") = "%"
                Else
                    dTableStavke.Rows(i).Item("IP_STANJE2") = GetFirma.DomVal
                End If
            Next
            ' AcceptChanges keeps these display rewrites from appearing as pending edits in the
            ' bound table.
            dTableStavke.AcceptChanges()
        End If

        GCStavke.DataSource = dTableStavke
        dTableStavke.Dispose()

        ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Binds cboUsluga to the firm's lookup table (VM value, DM display). It then builds two
    ''' separate two-row tables for cboVrstaUsluge and cboVrstaUsluge2, each mapping 0 to "%" and 1
    ''' to the domestic currency. Separate tables give each lookup its own data source. Both lookups
    ''' default to 0.
    ''' </summary>
    Private Sub POpulateCBOUsluga()

        Dim dTable As DataTable = New DataTable

        dTable = GetFirma.PopulateLookUpEditora(False)

        Dim lookUpColumnInfoDM As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)

        Me.cboUsluga.Properties.DataSource = dTable
        Me.cboUsluga.Properties.ValueMember = "VM"
        Me.cboUsluga.Properties.DisplayMember = "DM"
        Me.cboUsluga.Properties.Columns.Add(lookUpColumnInfoDM)
        dTable.Dispose()

        dTable = New DataTable

        dTable.Columns.Add("VM", System.Type.GetType("System.Int16"))
        dTable.Columns.Add("DM", System.Type.GetType("System.String"))

        ' The values go in as a string array, and the DataTable converts each one to its column
        ' type. VM therefore holds Int16 0 and 1, matching the values Snimi sends and Izmjeni
        ' sets.
        dTable.Rows.Add(New String() {0, "%"})
        dTable.Rows.Add(New String() {1, GetFirma.DomVal})

        Me.cboVrstaUsluge.Properties.DataSource = dTable
        Me.cboVrstaUsluge.Properties.ValueMember = "VM"
        Me.cboVrstaUsluge.Properties.DisplayMember = "DM"
        Dim lookUpColumnInfoDM1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "", 80)
        Me.cboVrstaUsluge.Properties.Columns.Add(lookUpColumnInfoDM1)
        dTable.Dispose()

        dTable = New DataTable

        dTable.Columns.Add("VM", System.Type.GetType("System.Int16"))
        dTable.Columns.Add("DM", System.Type.GetType("System.String"))

        dTable.Rows.Add(New String() {0, "%"})
        dTable.Rows.Add(New String() {1, GetFirma.DomVal})

        Me.cboVrstaUsluge2.Properties.DataSource = dTable
        Me.cboVrstaUsluge2.Properties.ValueMember = "VM"
        Me.cboVrstaUsluge2.Properties.DisplayMember = "DM"
        Dim lookUpColumnInfoDM12 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "", 80)
        Me.cboVrstaUsluge2.Properties.Columns.Add(lookUpColumnInfoDM12)
        dTable.Dispose()

        cboVrstaUsluge.EditValue = 0
        cboVrstaUsluge2.EditValue = 0

    End Sub

    ''' <summary>
    ''' Meters are reloaded before rows because PopulateGrid reads the focused meter. isLoading is
    ''' raised around PopulateGrid so the meter grid's focus handler cannot run a second
    ''' PopulateGrid while this one is in progress. Nothing runs during Load.
    ''' </summary>
    Private Sub GVObjekti_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVObjekti.FocusedRowChanged

        If Not isLoading Then
            PopulateGridBrojila()
            isLoading = True
            PopulateGrid()
            isLoading = False
        End If

    End Sub

    ''' <summary>
    ''' Reloads the rows with the newly focused meter as the filter. This is skipped while a load is
    ''' already in progress.
    ''' </summary>
    Private Sub GVBrojilo_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVBrojilo.FocusedRowChanged

        If Not isLoading Then
            PopulateGrid()
        End If

    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    ''' <summary>
    ''' While the edit panel is open, LockBasicWindow has relabelled this button, and it saves the
    ''' edited row instead of printing.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            Snimi()
            Exit Sub
        End If
        Printaj()
    End Sub

    ''' <summary>
    ''' While the edit panel is open, this acts as cancel. It unlocks the window without sending
    ''' anything and leaves the row unchanged. Otherwise it closes the form.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            Exit Sub
        End If
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter opens the editor only for a data row. In DevExpress, a handle of 0 or more is a data
    ''' row. Delete relies on Brisi's own checks of button state and row ID.
    ''' </summary>
    Private Sub GVStavke_KeyDown(sender As Object, e As KeyEventArgs) Handles GVStavke.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter
                If GVStavke.FocusedRowHandle >= 0 Then
                    Izmjeni()
                End If

            Case Keys.Delete
                Brisi()

        End Select

    End Sub

    ''' <summary>
    ''' A left double click on a data row opens the editor, the same as pressing Enter.
    ''' </summary>
    Private Sub GVStavke_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVStavke.RowClick

        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Izmjeni()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Passing True disables all three grids and centres GPStavka over the rows grid. It also hides
    ''' new, edit and delete, and relabels print and exit as save and cancel. Passing False reverses
    ''' all of this. Focus then returns to the new button if isNew is set, otherwise to the rows
    ''' grid.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)

        If ulaz Then
            isLockedWindow = True
            GCObjekti.Enabled = False
            GCBrojilo.Enabled = False
            GCStavke.Enabled = False
            GPStavka.Location = GetCentar(0)
            GPStavka.Visible = True

            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False

            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)

            btnIzlaz.Text = LR(15, 0)
        Else
            isLockedWindow = False
            GCObjekti.Enabled = True
            GCObjekti.Enabled = True
            GCBrojilo.Enabled = True
            GCStavke.Enabled = True

            GPStavka.Visible = False

            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True

            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            If isNew Then
                btnNovi.Focus()
            Else
                GCStavke.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Centres a panel horizontally within the rows grid's span. Vrsta 0 centres GPStavka, and any
    ''' other value centres GPNew. For example, with grid Left 200, grid Width 600 and panel Width
    ''' 300, X = 200 + 300 \ 2 = 350. Y is half the height difference, without adding the grid's
    ''' Top. Integer division \ drops any odd pixel.
    ''' </summary>
    Private Function GetCentar(ByVal Vrsta As Int16) As Point

        GetCentar = New Point

        If Vrsta = 0 Then
            GetCentar.X = GCStavke.Left + (GCStavke.Width - GPStavka.Width) \ 2
            GetCentar.Y = (GCStavke.Height - GPStavka.Height) \ 2
        Else
            GetCentar.X = GCStavke.Left + (GCStavke.Width - GPNew.Width) \ 2
            GetCentar.Y = (GCStavke.Height - GPNew.Height) \ 2
        End If

    End Function

    ''' <summary>
    ''' Zeroes all five reading editors, including hidden ones, so values from an earlier edit
    ''' cannot carry into the next one.
    ''' </summary>
    Private Sub ClearFields()

        ceStanje.EditValue = FMDec(0, 3)
        ceStanje2.EditValue = FMDec(0, 3)
        ceStanje3.EditValue = FMDec(0, 3)
        ceStanje4.EditValue = FMDec(0, 3)
        ceStanje5.EditValue = FMDec(0, 3)

    End Sub

    ''' <summary>
    ''' Opens the new-period panel without locking the window, prefilled with the current month and
    ''' year. For Godisnji the year is reset to 1 and limited to 0–50. Those limits remain on the
    ''' spinner after the panel closes.
    ''' </summary>
    Private Sub Novi()

        If btnNovi.Enabled = False Then Exit Sub

        GPNew.Location = GetCentar(1)

        seMjesec.EditValue = Month(Now)
        seGodina.EditValue = Year(Now)

        If MyTipPotrosnje = TipPotrosnje.Godisnji Then
            seGodina.EditValue = 1
            seGodina.Properties.MinValue = 0
            seGodina.Properties.MaxValue = 50
        End If

        GPNew.Visible = True
        seMjesec.Focus()

    End Sub

    ''' <summary>
    ''' Clears and locks the window, then copies the focused row's readings into the editors. For
    ''' Godisnji, the second value selects the kind lookup instead of a numeric editor. The row
    ''' handle is saved, and isNew is cleared so that focus returns to the rows grid after
    ''' unlocking. Disabling the grid does not move its focused row, so the reads that follow still
    ''' see the row the user picked.
    ''' </summary>
    Private Sub Izmjeni()

        If Not btnIzmjeni.Enabled Then Exit Sub

        ClearFields()
        LockBasicWindow(True)

        Dim ID = CInt(GVStavke.GetRowCellValue(GVStavke.FocusedRowHandle, col_ID))

        ceStanje.EditValue = FMDec(CDec(GVStavke.GetRowCellValue(GVStavke.FocusedRowHandle, col_Stanje)), 3)
        ceStanje3.EditValue = FMDec(CDec(GVStavke.GetRowCellValue(GVStavke.FocusedRowHandle, col_Stanje3)), 3)
        ceStanje4.EditValue = FMDec(CDec(GVStavke.GetRowCellValue(GVStavke.FocusedRowHandle, col_Stanje4)), 3)
        ceStanje5.EditValue = FMDec(CDec(GVStavke.GetRowCellValue(GVStavke.FocusedRowHandle, col_Stanje5)), 3)

        If MyTipPotrosnje = TipPotrosnje.Godisnji Then
            ' This reverses PopulateGrid's display mapping: "%" becomes lookup value 0, and
            ' anything else becomes 1.
            If GVStavke.GetRowCellValue(GVStavke.FocusedRowHandle, col_Stanje2) = "%" Then
                cboVrstaUsluge2.EditValue = CShort(0)
            Else
                cboVrstaUsluge2.EditValue = CShort(1)
            End If
        Else
            ceStanje2.EditValue = FMDec(CDec(GVStavke.GetRowCellValue(GVStavke.FocusedRowHandle, col_Stanje2)), 3)
        End If

        myRowIndex = GVStavke.FocusedRowHandle

        isNew = False
        ceStanje.Focus()

    End Sub

    Private Sub Printaj()

        Dim PageSubHeader As String
        Dim ZaglavljeLijevo As String = "EDI - " & GetFirma.FirmaIme
        Dim ZaglavljeDesno As String = ""
        Dim Copyright As String = My.Application.Info.Copyright
        Dim Desno As String = "[Page # of Pages #]"
        Dim Podnozje As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        Dim GV As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GCObjekti.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim MyBrojID As String = CType(GV.GetRowCellValue(GV.FocusedRowHandle, col_ObjekatID), String)

        PageSubHeader = Me.Text & " - " & MyBrojID

        If GetFirma.DatumNaDokumentima Then
            Podnozje = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            Podnozje = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim PgHF As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)

        ' Clearing first keeps repeated prints from piling up extra header and footer entries.
        PgHF.Header.Content.Clear()
        PgHF.Footer.Content.Clear()

        PgHF.Header.Content.AddRange(New String() {ZaglavljeLijevo, PageSubHeader, ZaglavljeDesno})
        PgHF.Footer.Content.AddRange(New String() {Copyright, Desno, Podnozje})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(MyBase.LookAndFeel)

    End Sub

    ''' <summary>
    ''' Deletes the focused row. A null ID is turned into 0 by NullToNula, and a row with ID 0 skips
    ''' the confirmation and the service call. After a Yes answer in ShowYesNo, which is read from
    ''' gYesNo, the service is asked to delete the row. The local row is removed only if the service
    ''' returned an empty message.
    ''' </summary>
    Private Sub Brisi()

        If Not btnBrisi.Enabled Then Exit Sub

        Dim IP_ID As Integer
        Dim DataOK As Boolean
        Dim MyErrorMsg As String = ""

        IP_ID = Convert.ToInt32(NullToNula(GVStavke.GetRowCellValue(GVStavke.FocusedRowHandle, col_ID)))

        myRowIndex = 0

        ' On an Integer, <> Nothing compares with 0.
        If IP_ID <> Nothing Then

            myRowIndex = GVStavke.FocusedRowHandle

            ShowYesNo(String.Format("{0} {1}", LR(2362, -1), ""), "", LR(21, -1), False)

            If gYesNo = ENUM_YES_NO.NO Then Exit Sub

            Dim client As New CloudRealEstate.CloudRealClient

            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

            Try
                MyErrorMsg = client.IndividualnaPotrosnja_Brisi(gFirmaGUID, IP_ID)
                client.Close()
                DataOK = True
            Catch ex As Exception
                MyErrorMsg = ex.Message
                GlobalServiceMessage("IP_Brisi", MyErrorMsg)
                Exit Sub
            Finally
                If Not DataOK Then
                    client.Abort()
                End If
            End Try

        End If

        If IP_ID <> Nothing Then
            If MyErrorMsg = "" Then
                ' GCStavke.DataSource is typed Object, so Rows is resolved through late binding on
                ' the DataTable that PopulateGrid bound. After the removal the row above is
                ' selected. For example, deleting handle 3 selects handle 2. Deleting handle 0
                ' selects nothing explicitly.
                GCStavke.DataSource.Rows.Remove(GVStavke.GetDataRow(myRowIndex))
                If myRowIndex > 0 And GVStavke.RowCount > 0 Then
                    GVStavke.SelectRow(myRowIndex - 1)
                End If
                ButtonsEnabled()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Asks the service for an information text for the focused object, the consumption type and
    ''' the device of the focused reading row. When the rows grid is empty, the device is "". A
    ''' non-empty returned note is shown with MyNotePad, and a non-empty PovratnaPoruka is shown as
    ''' a service message instead.
    ''' </summary>
    Private Sub lblInfo_Click(sender As Object, e As EventArgs) Handles lblInfo.Click

        Dim MyNote As String = ""

        Dim GV As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GCObjekti.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim MyBrojID As String = CType(GV.GetRowCellValue(GV.FocusedRowHandle, col_ObjekatID), String)

        If MyBrojID = Nothing Then
            GCStavke.DataSource = Nothing
            Exit Sub
        End If

        Dim Uredjaj As String = ""

        If GVStavke.RowCount > 0 Then
            Uredjaj = NullToPrazno(GVStavke.GetFocusedRowCellValue(col_Uredjaj)).Trim
        End If

        Dim ShowInfo As Boolean

        Select Case Uredjaj
            Case "", ""
                ShowInfo = False
            Case Else
                ShowInfo = True
        End Select

        Dim DataOK As Boolean
        Dim PovratnaPoruka As String = ""

        Dim client As New CloudRealEstate.CloudRealClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        Try
            MyNote = client.IndividualnaPotrosnja_Info(gFirmaGUID, MyBrojID, MyTipPotrosnje, Uredjaj, gLanguage, PovratnaPoruka)
            client.Close()
            DataOK = True
            If PovratnaPoruka <> "" Then
                GlobalServiceMessage("IndividualnaPotrosnja_lblInfo", PovratnaPoruka)
                Exit Sub
            End If

        Catch ex As Exception
            GlobalServiceMessage("IndividualnaPotrosnja_lblInfo", ex.ToString)
            Exit Sub
        Finally
            If Not DataOK Then
                client.Abort()
            End If
        End Try

        If MyNote <> "" Then
            MyNotePad(MyNote)
        End If

    End Sub

    ''' <summary>
    ''' Selecting all the text on focus lets typing replace the value. sender is used through late
    ''' binding.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles ceStanje3.GotFocus, ceStanje.GotFocus, ceStanje2.GotFocus
        sender.SelectAll()
    End Sub


    ''' <summary>
    ''' Fills blank editors with 0, then sends a one-row DataTable "DT" in DataSet "DS" containing
    ''' IP_ID and the five readings. For Godisnji, IP_Stanje2 carries the lookup value 0 or 1. On
    ''' success the grid row is updated in place rather than reloaded, so the current position is
    ''' kept. The window is then unlocked.
    ''' </summary>
    Private Sub Snimi()

        ' Assigning the number 0 to Text stores the string "0", so EditValue below is not empty.
        If ceStanje.Text = "" Then ceStanje.Text = 0
        If ceStanje2.Text = "" Then ceStanje2.Text = 0
        If ceStanje3.Text = "" Then ceStanje3.Text = 0
        If ceStanje4.Text = "" Then ceStanje4.Text = 0
        If ceStanje5.Text = "" Then ceStanje5.Text = 0


        Dim MyOrgJedID As String
        Dim GV As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GCObjekti.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        MyOrgJedID = CType(GV.GetRowCellValue(GV.FocusedRowHandle, col_ObjekatID), String)

        ' The rows grid is disabled while the panel is open, so its focused row is still the one
        ' that Izmjeni loaded.
        Dim ID As Integer = CInt(GVStavke.GetRowCellValue(GVStavke.FocusedRowHandle, col_ID))

        Dim dRow As DataRow
        Dim dTable = New DataTable("DT")
        dTable.Columns.Add("IP_ID", GetType(System.Int32))
        dTable.Columns.Add("IP_Stanje", GetType(System.Decimal))
        dTable.Columns.Add("IP_Stanje2", GetType(System.Decimal))
        dTable.Columns.Add("IP_Stanje3", GetType(System.Decimal))
        dTable.Columns.Add("IP_Stanje4", GetType(System.Decimal))
        dTable.Columns.Add("IP_Stanje5", GetType(System.Decimal))


        dRow = dTable.NewRow()
        dRow.Item("IP_ID") = ID
        dRow.Item("IP_Stanje") = ceStanje.EditValue
        dRow.Item("IP_Stanje2") = ceStanje2.EditValue
        dRow.Item("IP_Stanje3") = ceStanje3.EditValue
        dRow.Item("IP_Stanje4") = ceStanje4.EditValue
        dRow.Item("IP_Stanje5") = ceStanje5.EditValue

        If MyTipPotrosnje = TipPotrosnje.Godisnji Then
            dRow.Item("IP_Stanje2") = cboVrstaUsluge2.EditValue
        End If

        dTable.Rows.Add(dRow)

        Dim dsSnimi As New DataSet("DS")
        dsSnimi.Tables.Add(dTable)

        Dim PovratnaPoruka As String = ""
        Dim DataOK As Boolean

        Dim client As New CloudRealEstate.CloudRealClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        Try
            PovratnaPoruka = client.IndividualnaPotrosnja_Snimi(gFirmaGUID, dsSnimi)
            client.Close()
            DataOK = True
        Catch ex As Exception
            GlobalServiceMessage("IP_Snimi", ex.ToString)
            Exit Sub
        Finally
            If Not DataOK Then
                client.Abort()
            End If
        End Try

        ' On a service message the window stays locked, so the user can correct the values and
        ' save again, or cancel.
        If PovratnaPoruka <> "" Then
            GlobalServiceMessage("IP_Snimi", PovratnaPoruka)
            Exit Sub
        End If

        dsSnimi.Dispose()

        Dim ProtokolRow As DataRow
        ProtokolRow = GVStavke.GetDataRow(GVStavke.FocusedRowHandle)

        ProtokolRow.Item("IP_Stanje") = FMDec(ceStanje.EditValue, 3)

        If MyTipPotrosnje = TipPotrosnje.Godisnji Then
            ' The lookup's display text ("%" or the currency) is written to the row, matching the
            ' form PopulateGrid produces for Godisnji rows.
            ProtokolRow.Item("IP_Stanje2") = cboVrstaUsluge2.Text
        Else
            ProtokolRow.Item("IP_Stanje2") = FMDec(ceStanje2.EditValue, 3)
        End If

        ProtokolRow.Item("IP_Stanje3") = FMDec(ceStanje3.EditValue, 3)
        ProtokolRow.Item("IP_Stanje4") = FMDec(ceStanje4.EditValue, 3)
        ProtokolRow.Item("IP_Stanje5") = FMDec(ceStanje5.EditValue, 3)

        Sviraj("STAVKA")
        LockBasicWindow(False)
        ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Hides the new-period panel. Nothing is sent to the service.
    ''' </summary>
    Private Sub btnNewCancel_Click(sender As Object, e As EventArgs) Handles btnNewCancel.Click
        GPNew.Visible = False
    End Sub

    ''' <summary>
    ''' Creates a new period for the focused object through the service, then reloads the rows with
    ''' the current meter filter. Godisnji requires a selected cboUsluga value and always sends
    ''' month 0, together with the chosen service and kind. Other types send an empty service and
    ''' kind 0. A returned message is shown, but the grid is still refreshed and the panel is
    ''' closed. Only an exception stops the method before that.
    ''' </summary>
    Private Sub tbnNewSave_Click(sender As Object, e As EventArgs) Handles btnNewSave.Click

        Dim lID As String

        Dim GV As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GCObjekti.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        lID = CType(GV.GetRowCellValue(GV.FocusedRowHandle, col_ObjekatID), String)
        If lID = Nothing Then Exit Sub

        Dim MyUsluga As String = ""
        Dim MyVrstaUsluge As Int16 = 0

        If MyTipPotrosnje = TipPotrosnje.Godisnji Then
            ' EditValue is an Object, and = Nothing is true when no service has been picked, so
            ' nothing is sent.
            If Me.cboUsluga.EditValue = Nothing Then Exit Sub
        End If

        Dim PovratnaPoruka As String = ""
        Dim DataOK As Boolean = False

        Dim client As New CloudRealEstate.CloudRealClient

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        If MyTipPotrosnje = TipPotrosnje.Godisnji Then
            ' The minimum is lowered first so that assigning 0 is not rejected by the spinner's
            ' range.
            seMjesec.Properties.MinValue = 0
            seMjesec.EditValue = 0
            MyUsluga = cboUsluga.EditValue
            MyVrstaUsluge = cboVrstaUsluge.EditValue
        Else
            MyUsluga = ""
            MyVrstaUsluge = 0
        End If

        Try
            PovratnaPoruka = client.IndividualnaPotrosnja_Novi(gFirmaGUID, MyTipPotrosnje, seMjesec.EditValue, seGodina.EditValue, lID, gLanguage, MyUsluga, MyVrstaUsluge)
            client.Close()
            DataOK = True

            If PovratnaPoruka <> "" Then
                GlobalServiceMessage("IndividualnaPotrosnja_Novi", PovratnaPoruka)
            End If

        Catch ex As Exception
            GlobalServiceMessage("IndividualnaPotrosnja_Novi", ex.ToString)
            Exit Sub
        Finally
            If Not DataOK Then
                client.Abort()
            End If
        End Try

        PopulateGrid()

        GPNew.Visible = False
        ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Pressing Enter (character code 13) in the meter grid moves focus to the rows grid. Handled
    ''' suppresses the grid's default handling of that key.
    ''' </summary>
    Private Sub GCBrojilo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles GCBrojilo.KeyPress

        If CShort(Asc(e.KeyChar)) = 13 Then
            GVStavke.Focus()
            e.Handled = True
        End If

    End Sub

End Class
