' Lets the user tick rows in six grids (producers, importers, groups, marks, brands and ranks) and
' fills invoice lines from those ticks through classServisiRM.Fakture_StavkeWizard. The caller
' must set the Friend context fields and PopulateCallback before the user presses btnSnimi. On
' save, the ticked values from each grid become one comma-separated string per grid, and those
' strings go to the service together with the context. If the service returns an empty message,
' the callback is invoked with uZag and the form stays open. A separate option combo saves or
' clears the form's size, location and start position, and an XML marker file decides whether
' those saved values are applied on load.
Imports LineWin
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Public Class FaktureWizardStavki

    ''' <summary>
    ''' Invoice context supplied by the caller and passed unchanged to the service; uZag is also the
    ''' value handed to PopulateCallback after a successful fill.
    ''' </summary>
    Friend uZag As Integer
    Friend mySklad As Short
    Friend myVS As VrsteSkladista
    Friend myVD As VrsteDokumenata
    Friend myKupac As String
    Friend myNaDan As Date
    ''' <summary>
    ''' True only while FaktureWizardStavki_Load runs, so that filling cboOpcije during startup does
    ''' not fire a save or delete.
    ''' </summary>
    Private isLoading As Boolean

    ''' <summary>
    ''' One check-mark helper per grid; btnSnimi_Click uses their SelectedCount to require at least
    ''' one tick before calling the service.
    ''' </summary>
    Private selektProizv, selektUvoznik, selektGrupe, selektMarka, selektBrend, selektRang As GridCheckMarkSelection
    Private DTProizvodjac As New DataTable, DTUvoznik As New DataTable, DTGrupa As New DataTable, DTMarka As New DataTable, DTBrend As New DataTable
    Private DTStavke As DataTable
    Private DTRang As DataTable

    ''' <summary>
    ''' Marker file in the user's Documents folder: LoadUserSettings applies stored window settings
    ''' only while this file exists.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_FaktWizSta_GV.xml"

    ''' <summary>
    ''' Write-only, so the form can only invoke the delegate, never read it back; if it is left
    ''' unset, a successful fill simply shows nothing further.
    ''' </summary>
    Public WriteOnly Property PopulateCallback() As PopulateRMDelegat
        Set(ByVal value As PopulateRMDelegat)
            _PopulateCallback = value
        End Set
    End Property
    Private _PopulateCallback As PopulateRMDelegat

#Region "Load"

    ''' <summary>
    ''' Grids and the combo are filled while isLoading is True, and the saved window settings are
    ''' applied last so they override the designer's size and position.
    ''' </summary>
    Private Sub FaktureWizardStavki_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        Call Resursi()
        Call PopulateGridova()
        Call PopulateComboOpcije()
        Call LoadUserSettings()
        isLoading = False

    End Sub

    ''' <summary>
    ''' All captions come from LR lookups, so column and view titles follow the user's language.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = "Wizard"
        Me.btnIzlaz.Text = LR(56, 1)
        Me.btnSnimi.Text = LR(162, 0)
        Me.col_ProizvodjacID.Caption = LR(181, -1)
        Me.col_ProizvodjacNaziv.Caption = LR(344, -1)
        Me.colUvoznikID.Caption = LR(181, -1)
        Me.colUvoznikNaziv.Caption = LR(1908, -1)
        Me.col_GrupaNaziv.Caption = LR(341, -1)
        Me.col_KategorijaNaziv.Caption = LR(1125, -1)
        Me.col_ART_MARKA.Caption = LR(436, -1)
        Me.col_ART_BREND.Caption = LR(137, -1)
        Me.colART_RANG.Caption = LR(437, -1)

        GWProizvodjaci.ViewCaption = LR(344, -1)
        GVGrupe.ViewCaption = LR(1703, -1)
        GVMarka.ViewCaption = LR(436, -1)
        GVBrend.ViewCaption = LR(137, -1)
        GVUvoznik.ViewCaption = LR(1908, -1)
        GVRang.ViewCaption = LR(437, -1)

        ceSamoArtikliKojeJeKupovao.Text = LR(3061, -1)
    End Sub

    ''' <summary>
    ''' Each grid is bound to a table from classPolitike and then given its own check-mark helper,
    ''' so every grid keeps a separate selection.
    ''' </summary>
    Private Sub PopulateGridova()

        Dim classPol As New classPolitike

        DTProizvodjac = classPol.PopulateGridProizvodjaciPLU_LINQ
        GCProizvodjaci.DataSource = DTProizvodjac
        ' The check column is forced to the first position with a fixed 30-pixel width and no
        ' auto-filter row, and the same setup is repeated for all six grids.
        selektProizv = New GridCheckMarkSelection(GWProizvodjaci, False)
        selektProizv.CheckMarkColumn.VisibleIndex = 0
        selektProizv.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektProizv.CheckMarkColumn.Width = 30
        selektProizv.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False

        DTGrupa = classPol.PopulateGridGrupeLINQ
        GCGrupe.DataSource = DTGrupa
        selektGrupe = New GridCheckMarkSelection(GVGrupe, False)
        selektGrupe.CheckMarkColumn.VisibleIndex = 0
        selektGrupe.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektGrupe.CheckMarkColumn.Width = 30
        selektGrupe.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False

        DTMarka = classPol.PopulateGridMarkaLINQ
        GCMarka.DataSource = DTMarka
        selektMarka = New GridCheckMarkSelection(GVMarka, False)
        selektMarka.CheckMarkColumn.VisibleIndex = 0
        selektMarka.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektMarka.CheckMarkColumn.Width = 30
        selektMarka.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False

        DTBrend = classPol.PopulateGridBrendLINQ
        GCBrend.DataSource = DTBrend
        selektBrend = New GridCheckMarkSelection(GVBrend, False)
        selektBrend.CheckMarkColumn.VisibleIndex = 0
        selektBrend.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektBrend.CheckMarkColumn.Width = 30
        selektBrend.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False

        DTUvoznik = classPol.PopulateGridUvoznikPLU_LINQ
        GCUvoznik.DataSource = DTUvoznik
        selektUvoznik = New GridCheckMarkSelection(GVUvoznik, False)
        selektUvoznik.CheckMarkColumn.VisibleIndex = 0
        selektUvoznik.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektUvoznik.CheckMarkColumn.Width = 30
        selektUvoznik.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False

        DTRang = classPol.PopulateGridRangLINQ
        GCRang.DataSource = DTRang
        selektRang = New GridCheckMarkSelection(GVRang, False)
        selektRang.CheckMarkColumn.VisibleIndex = 0
        selektRang.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektRang.CheckMarkColumn.Width = 30
        selektRang.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
    End Sub

    ''' <summary>
    ''' Enter in any of the six grids is turned into Tab, so it moves focus on instead of running
    ''' the grid's own Enter handling.
    ''' </summary>
    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GCProizvodjaci.ProcessGridKey, GCGrupe.ProcessGridKey, GCMarka.ProcessGridKey, GCBrend.ProcessGridKey, GCUvoznik.ProcessGridKey, _
                                                                                                                            GCRang.ProcessGridKey
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        ' With nothing ticked in any grid the user gets a warning and the service is never called.
        If selektBrend.SelectedCount = 0 AndAlso selektGrupe.SelectedCount = 0 AndAlso selektMarka.SelectedCount = 0 AndAlso _
            selektProizv.SelectedCount = 0 AndAlso selektUvoznik.SelectedCount = 0 AndAlso selektRang.SelectedCount = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim row As DataRow
        Dim i As Integer
        Dim chbCheckOrUncheckedValue As Object

        Dim MyProizvodjaci As String = "", MyGrupe As String = "", MyMarke As String = "", MyBrendovi As String = "", MyUvoznici As String = "", MyRang As String = ""
        Dim sb As New System.Text.StringBuilder

        ' Walks the rows in the order the view shows them and reads the check-mark cell; a Nothing
        ' cell counts as unticked.
        For i = 0 To GWProizvodjaci.RowCount - 1
            row = GWProizvodjaci.GetDataRow(i)
            chbCheckOrUncheckedValue = GWProizvodjaci.GetRowCellValue(i, "CheckMarkSelection")
            If Not chbCheckOrUncheckedValue Is Nothing AndAlso CBool(chbCheckOrUncheckedValue) Then
                sb.Append(row("P_PLUKASE") & ",")
            End If
        Next
        ' The numeric lists always end in "0", so ticking IDs 12 and 15 gives "12,15,0" and
        ' ticking nothing gives "0" rather than an empty string.
        sb.Append("0") 'dodajem zbog problema oko kome ima i onog ne ima, pa onda vuklo sve
        MyProizvodjaci = sb.ToString
        sb.Clear()

        For i = 0 To GVUvoznik.RowCount - 1
            row = GVUvoznik.GetDataRow(i)
            chbCheckOrUncheckedValue = GVUvoznik.GetRowCellValue(i, "CheckMarkSelection")
            If Not chbCheckOrUncheckedValue Is Nothing AndAlso CBool(chbCheckOrUncheckedValue) AndAlso CBool(chbCheckOrUncheckedValue) Then
                sb.Append(row("P_PLUKASE") & ",")
            End If
        Next
        sb.Append("0") 'dodajem zbog problema oko kome ima i onog ne ima, pa onda vuklo sve
        MyUvoznici = sb.ToString
        sb.Clear()

        For i = 0 To GVGrupe.RowCount - 1
            row = GVGrupe.GetDataRow(i)
            chbCheckOrUncheckedValue = GVGrupe.GetRowCellValue(i, "CheckMarkSelection")
            If Not chbCheckOrUncheckedValue Is Nothing AndAlso CBool(chbCheckOrUncheckedValue) Then
                sb.Append(row("AGP_ID") & ",")
            End If
        Next
        sb.Append("0") 'dodajem zbog problema oko kome ima i onog ne ima, pa onda vuklo sve
        MyGrupe = sb.ToString
        sb.Clear()


        ' Text lists are quoted and carry no sentinel: marks A and B give "'A','B'", and no ticks
        ' give an empty string; the length check keeps a leading comma out.
        For i = 0 To GVMarka.RowCount - 1
            row = GVMarka.GetDataRow(i)
            chbCheckOrUncheckedValue = GVMarka.GetRowCellValue(i, "CheckMarkSelection")
            If Not chbCheckOrUncheckedValue Is Nothing AndAlso CBool(chbCheckOrUncheckedValue) Then
                If sb.Length = 0 Then
                    sb.Append("'" & row("ART_MARKA") & "'")
                Else
                    sb.Append(",'" & row("ART_MARKA") & "'")
                End If
            End If
        Next
        MyMarke = sb.ToString
        sb.Clear()

        For i = 0 To GVBrend.RowCount - 1
            row = GVBrend.GetDataRow(i)
            chbCheckOrUncheckedValue = GVBrend.GetRowCellValue(i, "CheckMarkSelection")
            If Not chbCheckOrUncheckedValue Is Nothing AndAlso CBool(chbCheckOrUncheckedValue) Then
                If sb.Length = 0 Then
                    sb.Append("'" & row("ART_BREND") & "'")
                Else
                    sb.Append(",'" & row("ART_BREND") & "'")
                End If
            End If
        Next
        MyBrendovi = sb.ToString
        sb.Clear()

        For i = 0 To GVRang.RowCount - 1
            row = GVRang.GetDataRow(i)
            chbCheckOrUncheckedValue = GVRang.GetRowCellValue(i, "CheckMarkSelection")
            If Not chbCheckOrUncheckedValue Is Nothing AndAlso CBool(chbCheckOrUncheckedValue) Then
                If sb.Length = 0 Then
                    sb.Append("'" & row("ART_RANG") & "'")
                Else
                    sb.Append(",'" & row("ART_RANG") & "'")
                End If
            End If
        Next
        MyRang = sb.ToString
        sb.Clear()

        ' The hourglass is cleared right after the service returns, before any message is shown.
        SetHourGlass(True)

        ' An empty return string means the lines were written for header uZag; any other text is
        ' shown to the user as a warning.
        Dim returnMessage As String = ""
        'Populate
        returnMessage = classServisiRM.Fakture_StavkeWizard(myKupac, myNaDan, mySklad, myVS, myVD, MyProizvodjaci, MyUvoznici, MyGrupe, MyMarke, MyBrendovi, MyRang, uZag, ceSamoArtikliKojeJeKupovao.Checked)
        SetHourGlass(False)

        If returnMessage <> "" Then
            WarningMessage(returnMessage)
            Exit Sub
        Else
            ' The callback runs only on success, so the caller can refresh its lines for the same
            ' uZag.
            If Not _PopulateCallback Is Nothing Then
                _PopulateCallback(uZag)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds an in-memory two-row lookup in which ID 0 means save settings and ID 1 means delete
    ''' them, matched as strings in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim DT As New DataTable("Opcije")
        DT.Columns.Add("ID", Type.GetType("System.Int16"))
        DT.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dr As DataRow
        dr = DT.NewRow
        dr("ID") = 0
        dr("Naziv") = LR(61, -1)
        DT.Rows.Add(dr)

        dr = DT.NewRow
        dr("ID") = 1
        dr("Naziv") = LR(62, -1)
        DT.Rows.Add(dr)

        cboOpcije.Properties.DataSource = DT
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim co0 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(co0)
    End Sub

    ''' <summary>
    ''' Acts as a one-shot command: the chosen action runs once and the combo is then cleared.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim myEditor As DevExpress.XtraEditors.LookUpEdit = CType(Me.cboOpcije, DevExpress.XtraEditors.LookUpEdit)
        Dim myEditorValue As Object = myEditor.EditValue

        If Not myEditorValue Is Nothing Then
            Select Case myEditorValue.ToString
                Case "0"
                    Call SaveUserSettings()
                Case "1"
                    Call DeleteUserSettings()
            End Select
            ' Clearing the value fires this handler again, but with Nothing as the value it does
            ' nothing, so the combo is ready for the next choice.
            cboOpcije.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Settings are read from the user's store by keys of the form "UserID|FormName|Setting". Any
    ''' exception, such as a missing key, is swallowed, which leaves the designer's size and
    ''' position in place.
    ''' </summary>
    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            Try
                ' StartPosition is restored first; SaveUserSettings stores Manual, which lets the
                ' Location set two lines later take effect.
                Me.StartPosition = GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New Size(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        ' Writes an empty two-column table with its schema purely to create the marker file; its
        ' contents are never read back.
        Dim DTXML As New DataTable("Cudno")
        With DTXML
            .Columns.Add("Kolona1", GetType(String))
            .Columns.Add("Kolona2", GetType(String))
        End With
        DTXML.WriteXml(putDoXML, System.Data.XmlWriteMode.WriteSchema)
        DTXML.Dispose()

        'cuvanje velicine forme
        Dim settingList As classUserSettings
        ' A new settings object is made for each entry, and each is saved under the same key
        ' pattern that LoadUserSettings reads.
        settingList = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        settingList.SettingName = "Size"
        settingList.Value1 = Me.ClientSize.Width
        settingList.Value2 = Me.ClientSize.Height
        GetUser().UserSettings.Save(settingList, GetUser().UserID & "|" & Me.Name.ToString & "|Size")

        'cuvanje location
        settingList = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        settingList.SettingName = "Location"
        settingList.Value1 = Me.Location.X
        settingList.Value2 = Me.Location.Y
        GetUser().UserSettings.Save(settingList, GetUser().UserID & "|" & Me.Name.ToString & "|Location")

        'cuvanje startUp
        settingList = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        settingList.SettingName = "StartUp"
        ' Manual is stored so that a later load places the form at the saved location instead of a
        ' computed one.
        settingList.Value1 = FormStartPosition.Manual
        settingList.Value2 = 0
        GetUser().UserSettings.Save(settingList, GetUser().UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    ''' <summary>
    ''' Deleting the marker file is enough to stop the saved values from being applied on the next
    ''' load; the form closes only if the file was there.
    ''' </summary>
    Private Sub DeleteUserSettings()
        'Ciscenje kad ne treba po novom
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

#End Region

End Class
