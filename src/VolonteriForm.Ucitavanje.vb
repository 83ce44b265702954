' Runs the setup and window-state handling for a form with two linked grids (GCZag above, GCSta
' for the focused GCZag row) and a group of account text fields. The constructor restores saved
' layout and window settings, and then Load fills captions, lookups and both grids while myLoading
' is True. ButtonsEnabled is the single gate for editing rights, and Virmani and FinNalog reuse
' its result through btnNovoZaglavlje.Enabled. The account Validating handlers share
' _trenutniDelegatKonta and _KontoCallback to hand a lookup result back to the right field.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class VolonteriForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Starts as True so handlers fired during designer setup or Load do nothing. It is also raised
    ''' briefly whenever code changes a control that has a guarded handler.
    ''' </summary>
    Private myLoading As Boolean = True

    ''' <summary>
    ''' ButtonsEnabled runs before the grids are bound, so PopulateGridSta calls it again once GCSta
    ''' has data. That second call is what sets btnIzmjeniStavku from the real row count.
    ''' </summary>
    Private Sub VolonteriForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myLoading = True
        Call Resursi()
        Call ButtonsEnabled()
        Call PopulateComboOpcije()
        Call PopulateCBOGodina()
        Call PopulateCBOMjesec()
        Call PopulateGridZag()
        Call PopulateGridSta()
        myLoading = False
    End Sub

    ''' <summary>
    ''' Setting Cancel suppresses the default help mode that the title-bar help button would
    ''' otherwise start.
    ''' </summary>
    Private Sub VolonteriForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles MyBase.HelpButtonClicked
        e.Cancel = True
    End Sub

    Public Sub New()
        Call InitializeComponent()
        ' Runs before Load, so the saved size, position and grid layout are in place before the
        ' form is first shown.
        Call LoadUserSettings()
    End Sub

    ''' <summary>
    ''' This is one file per Windows profile, not per application user, while the window settings
    ''' below are keyed by GetUser.UserID.
    ''' </summary>
    Private ReadOnly putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_VolonteriForm.xml"
    Private ZagID As Integer = -1
    Private StaID As Integer = -1
    Private _trenutniDelegatKonta As String = ""

    ''' <summary>
    ''' Row count decides btnIzmjeniStavku first. A zero Pravo2 then disables all three edit buttons
    ''' regardless, so the rights check must stay last.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If GVSta.RowCount = 0 Then
            btnIzmjeniStavku.Enabled = False
        Else
            btnIzmjeniStavku.Enabled = True
        End If
        If GetUser().UserRights(gFirmaGUID).Pravo2 = 0 Then
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Captions and labels that share an LR number get identical text; money columns append
    ''' GetFirma.DomVal and rate columns append " %".
    ''' </summary>
    Private Sub Resursi()
        Text = LR(3001, -1)
        '-------------------------------------ZAGLAVLJE-------------------------------------
        colVZ_GODINA.Caption = LR(853, -1)
        colMJESEC.Caption = LR(813, -1)
        colRADNIK.Caption = LR(359, -1)
        colVS_OSNOVICA.Caption = LR(816, -1)
        colVS_NEZ_POSTO.Caption = LR(822, -1) & " %"
        colVS_NEZ_IZNOS.Caption = LR(822, -1) & " " & GetFirma.DomVal
        colVS_PIO_IZNOS.Caption = LR(820, -1) & " " & GetFirma.DomVal
        colVS_TO_IZNOS.Caption = LR(1614, -1) & " " & GetFirma.DomVal
        colVS_PR_IZNOS.Caption = "Prijevoz " & GetFirma.DomVal
        '-------------------------------------STAVKE-------------------------------------
        btnNovoZaglavlje.Text = LR(2335, -1)
        btnIzmjeniZaglavlje.Text = LR(2353, -1)
        btnIzmjeniStavku.Text = LR(2377, -1)
        btnIzlaz.Text = LR(56, -1)
        btnPrint.Text = LR(160, -1)
        pnlZag.Text = LR(1856, -1)
        lblGodina.Text = LR(853, -1)
        lblMjesec.Text = LR(813, -1)
        lblOsnov.Text = LR(816, -1)
        lblNezPosto.Text = LR(822, -1) & " %"
        lblPIOIznos.Text = LR(820, -1) & " " & GetFirma.DomVal
        lblTOIznos.Text = LR(1614, -1) & " " & GetFirma.DomVal
        lblPRIznos.Text = "Prijevoz " & GetFirma.DomVal
        lblOsnovica2.Text = LR(816, -1)
        lblNezStopa2.Text = LR(822, -1) & " %"
        lblNezIznos2.Text = LR(822, -1) & " " & GetFirma.DomVal
        lblPIOIznos2.Text = LR(820, -1) & " " & GetFirma.DomVal
        lblTOIznos2.Text = LR(1614, -1) & " " & GetFirma.DomVal
        lblPRIznos2.Text = "Prijevoz " & GetFirma.DomVal
        ' Each account label is built from three LR texts in order; the ob/tr pairs differ only in
        ' the middle LR number (837 or 838).
        lblKontoObPIO.Text = LR(145, -1) & " " & LR(837, -1) & " " & LR(820, -1)
        lblKontoTrPIO.Text = LR(145, -1) & " " & LR(838, -1) & " " & LR(820, -1)
        lblKontoObNEZ.Text = LR(145, -1) & " " & LR(837, -1) & " " & LR(822, -1)
        lblKontoTrNEZ.Text = LR(145, -1) & " " & LR(838, -1) & " " & LR(822, -1)
        lblKontoObTO.Text = LR(145, -1) & " " & LR(837, -1) & " " & LR(1614, -1)
        lblKontoTrTO.Text = LR(145, -1) & " " & LR(838, -1) & " " & LR(1614, -1)
        lblKontoObPR.Text = LR(145, -1) & " " & LR(837, -1) & " Prijevoz"
        lblKontoTrPR.Text = LR(145, -1) & " " & LR(838, -1) & " Prijevoz"
    End Sub

    Private Sub PopulateGridZag()
        Dim dt As New DataTable
        dt = classVOL.PopulateGridZag
        GCZag.DataSource = dt
        dt.Dispose()
    End Sub

    ''' <summary>
    ''' An id of zero or less clears GCSta instead of querying, so no header focus means an empty
    ''' item grid.
    ''' </summary>
    Private Sub PopulateGridSta()
        Dim idZag As Integer = GVZag.GetFocusedRowCellValue(colVZ_ID)
        If idZag > 0 Then
            Dim dt As New DataTable
            dt = classVOL.PopulateGridSta(idZag)
            GCSta.DataSource = dt
            dt.Dispose()
        Else
            GCSta.DataSource = Nothing
        End If
        Call ButtonsEnabled()
    End Sub

    Private Sub PopulateCBOGodina()
        Dim dt As New DataTable
        With dt
            .Columns.Add("ID", GetType(Integer))
            .Columns.Add("Tip", GetType(Integer))
        End With

        Dim dr As DataRow
        ' The loop is inclusive, giving 21 rows for 2010 through 2030; ID and Tip both hold the
        ' year, so the stored value and the shown text are the same.
        For i As Integer = 2010 To 2030
            dr = dt.NewRow()
            dr.Item("ID") = i
            dr.Item("Tip") = i
            dt.Rows.Add(dr)
        Next

        cboGodina.Properties.DataSource = dt
        cboGodina.Properties.ValueMember = "ID"
        cboGodina.Properties.DisplayMember = "Tip"

        Dim ColumnTip As New LookUpColumnInfo("Tip", "Tip", 100)

        cboGodina.Properties.Columns.Add(ColumnTip)

        dt.Dispose()
        ' The default year is the first row of the list.
        cboGodina.EditValue = 2010
    End Sub

    Private Sub PopulateCBOMjesec()
        cboMjesec.Properties.DataSource = classPlateZAG.GetMjeseci
        cboMjesec.Properties.ValueMember = "ID"
        cboMjesec.Properties.DisplayMember = "Tip"

        Dim ColumnTip As New LookUpColumnInfo("Tip", "Tip", 100)

        cboMjesec.Properties.Columns.Add(ColumnTip)
        ' The default is a fixed ID taken from the data returned by classPlateZAG.GetMjeseci.
        cboMjesec.EditValue = 801
    End Sub

    ''' <summary>
    ''' Item values 0 to 3 follow the order they are added, and comboOpcije_SelectedIndexChanged
    ''' dispatches on that same index. Reordering these lines changes which action each entry runs.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim item As ImageComboBoxItem
        item = New ImageComboBoxItem(LR(61, -1), 0, 3)
        comboOpcije.Properties.Items.Add(item)
        item = New ImageComboBoxItem(LR(62, -1), 1, 4)
        comboOpcije.Properties.Items.Add(item)
        item = New ImageComboBoxItem(LR(129, -1), 2, 4)
        comboOpcije.Properties.Items.Add(item)
        item = New ImageComboBoxItem(LR(2130, -1), 3, 4)
        comboOpcije.Properties.Items.Add(item)
    End Sub

    Private Sub comboOpcije_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOpcije.SelectedIndexChanged
        If myLoading = True Then Exit Sub
        Select Case comboOpcije.SelectedIndex
            Case 0
                Call SaveUserSettings()
            Case 1
                Call DeleteUserSettings()
            Case 2
                Call Virmani()
            Case 3
                Call FinNalog()
        End Select
        ' Resetting to -1 raises SelectedIndexChanged again, and the flag makes that second call
        ' exit. This lets the same option be picked again next time.
        myLoading = True
        comboOpcije.SelectedIndex = -1
        myLoading = False
    End Sub

    Private Sub Virmani()
        ' A disabled btnNovoZaglavlje (no Pravo2 right) blocks this action as well.
        If btnNovoZaglavlje.Enabled = False Then Exit Sub
        Dim f As New VirmaniPlateForm
        f.MdiParent = Me.MdiParent
        ' The focused GCZag id is passed on as is, with no check for a missing row here, unlike
        ' FinNalog.
        f.predlozeniZagID = GVZag.GetFocusedRowCellValue(colVZ_ID)
        f.myPosiljalac = 3
        f.Show()
    End Sub

    Private Sub FinNalog()
        If btnNovoZaglavlje.Enabled = False Then Exit Sub
        Dim idZag As Integer = GVZag.GetFocusedRowCellValue(colVZ_ID)
        ' Without a focused header row with a positive id, nothing is posted and no message
        ' appears.
        If idZag <= 0 Then Exit Sub

        ' With the licence, two posting calls run for the same id, with codes "OBVO" and then
        ' "VONL". Without it, only the "OBVO" call runs, and both paths show the same LR(840)
        ' message.
        If ImaLicencuPelriTec() = True Then
            Call classVOL.FinNalog_PelriTec(idZag, "OBVO", Now)
            Call classVOL.FinNalog_PelriTec_Prijenos(idZag, "VONL", Now, "204911")
            MsgBox(LR(840, -1))
        Else
            Call classVOL.FinNalog(idZag, "OBVO", Now)
            MsgBox(LR(840, -1))
        End If
    End Sub

    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) = True Then
            ' ForceInitialize makes the grid build its view before RestoreLayoutFromXml applies
            ' columns to it.
            GCSta.ForceInitialize()
            GVSta.RestoreLayoutFromXml(putDoXML)
            ' Keys have the form UserID|FormName|Setting, e.g. user 7 gives
            ' "7|VolonteriForm|Size". Any failing lookup jumps to the empty Catch, which skips the
            ' remaining assignments and leaves designer values. Window settings are read only when
            ' the layout file exists.
            Try
                ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the saved
                ' Location is honoured instead of being recomputed.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1,
                                           GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1,
                                           GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        ' The grid layout goes to the XML file, and size, location and start-up mode go to
        ' GetUser.UserSettings under the same key scheme LoadUserSettings reads.
        Call GVSta.SaveLayoutToXml(putDoXML)

        Dim userSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSetting.SettingName = "Size"
        userSetting.Value1 = Me.ClientSize.Width
        userSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(userSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        userSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSetting.SettingName = "Location"
        userSetting.Value1 = Me.Location.X
        userSetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(userSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        userSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSetting.SettingName = "StartUp"
        userSetting.Value1 = 0
        userSetting.Value2 = 0
        GetUser.UserSettings.Save(userSetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    ''' <summary>
    ''' Only the layout file is removed, but because LoadUserSettings restores window settings only
    ''' when that file exists, the next opening uses designer defaults for both. With no file, the
    ''' form stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) = True Then
            IO.File.Delete(putDoXML)
            Call Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' An empty field clears the name label. A code that classKonta resolves to a non-empty
    ''' NazivKonta fills the label directly. Otherwise KontniPlanForm opens modally to pick an
    ''' account.
    ''' </summary>
    Private Sub txtKontoObPIO_Validating(sender As Object, e As CancelEventArgs) Handles txtKontoObPIO.Validating
        If myLoading = True Then Exit Sub
        Dim tb As TextEdit = CType(sender, TextEdit)
        If tb.Text = "" Then
            lbnKontoObPIO.Text = ""
            Exit Sub
        End If
        Dim k As New classKonta(tb.Text)
        If k.NazivKonta <> "" Then
            lbnKontoObPIO.Text = k.NazivKonta
        Else
            Dim f As New KontniPlanForm
            ' Records which field opened the lookup before the shared _KontoCallback is handed to
            ' the dialog.
            _trenutniDelegatKonta = "txtKontoObPIO"
            f.SetKontaCallBack = New SetKontoDelegat(AddressOf _KontoCallback)
            ' A leading "-" selects Naziv mode, so "-abc" searches with Naziv and "4321" with
            ' Sifra; the typed text is passed unchanged.
            If tb.Text.StartsWith("-") Then
                f.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                f.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            f.PosiljalacVrijednost = tb.Text
            ' Any result other than OK clears the field and its label. Setting e.Cancel keeps
            ' focus in the field.
            If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                tb.Text = ""
                lbnKontoObPIO.Text = ""
                e.Cancel = True
            End If
            f.Close()
            f.Dispose()
        End If
        k.Dispose()
    End Sub

    ''' <summary>
    ''' Works the same way as txtKontoObPIO_Validating, but writes to lbnKontoTrPIO and tags the
    ''' lookup as "txtKontoTrPIO".
    ''' </summary>
    Private Sub txtKontoTrPIO_Validating(sender As Object, e As CancelEventArgs) Handles txtKontoTrPIO.Validating
        If myLoading = True Then Exit Sub
        Dim tb As TextEdit = CType(sender, TextEdit)
        If tb.Text = "" Then
            lbnKontoTrPIO.Text = ""
            Exit Sub
        End If
        Dim k As New classKonta(tb.Text)
        If k.NazivKonta <> "" Then
            lbnKontoTrPIO.Text = k.NazivKonta
        Else
            Dim f As New KontniPlanForm
            _trenutniDelegatKonta = "txtKontoTrPIO"
            f.SetKontaCallBack = New SetKontoDelegat(AddressOf _KontoCallback)
            If tb.Text.StartsWith("-") Then
                f.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                f.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            f.PosiljalacVrijednost = tb.Text
            If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                tb.Text = ""
                lbnKontoTrPIO.Text = ""
                e.Cancel = True
            End If
            f.Close()
            f.Dispose()
        End If
        k.Dispose()
    End Sub

    ''' <summary>
    ''' Works the same way as txtKontoObPIO_Validating, but writes to lbnKontoObNEZ and tags the
    ''' lookup as "txtKontoObNEZ".
    ''' </summary>
    Private Sub txtKontoObNEZ_Validating(sender As Object, e As CancelEventArgs) Handles txtKontoObNEZ.Validating
        If myLoading = True Then Exit Sub
        Dim tb As TextEdit = CType(sender, TextEdit)
        If tb.Text = "" Then
            lbnKontoObNEZ.Text = ""
            Exit Sub
        End If
        Dim k As New classKonta(tb.Text)
        If k.NazivKonta <> "" Then
            lbnKontoObNEZ.Text = k.NazivKonta
        Else
            Dim f As New KontniPlanForm
            _trenutniDelegatKonta = "txtKontoObNEZ"
            f.SetKontaCallBack = New SetKontoDelegat(AddressOf _KontoCallback)
            If tb.Text.StartsWith("-") Then
                f.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                f.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            f.PosiljalacVrijednost = tb.Text
            If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                tb.Text = ""
                lbnKontoObNEZ.Text = ""
                e.Cancel = True
            End If
            f.Close()
            f.Dispose()
        End If
        k.Dispose()
    End Sub

End Class
