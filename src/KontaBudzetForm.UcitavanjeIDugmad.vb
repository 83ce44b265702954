' A form for a chosen year that lists each account's budget and rebalance amounts for twelve
' months with totals, and edits them on a panel that replaces the grid. Load fills the year combo,
' pulls the grid rows from the CloudBudzet service, sets the captions and builds the options
' combo, with isLoading set so combo events stay idle meanwhile. LockBasicWindow switches between
' browse mode and edit mode, and the shared flag isLockedWindow decides what the Print and Exit
' buttons do. Grid layout and window size, position and start-up mode are stored per user and
' restored in the constructor.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting

Partial Public Class KontaBudzetForm
    Inherits DevExpress.XtraEditors.XtraForm

	#Region " Definirane varijable "
		''' <summary>
		''' True while the edit panel is shown; btnPrintaj then saves instead of printing and
		''' btnIzlaz cancels instead of closing.
		''' </summary>
		Private isLockedWindow As Boolean = False
        ''' <summary>
        ''' Set by btnNovi and read when leaving edit mode to pick where focus returns;
        ''' LockBasicWindow does not reset it.
        ''' </summary>
        Private isNew As Boolean = False
        ''' <summary>
        ''' Starts True so change events raised before Load finishes, including those during
        ''' LoadUserSettings in the constructor, do not reload the grid or run an option.
        ''' </summary>
        Private isLoading As Boolean = True

		''' <summary>
		''' Two LR texts joined by a space, shown in lblTIP by Resursi.
		''' </summary>
		Private myTip As String = LR(3017, -1) + " " + LR(3018, -1)

	''' <summary>
	''' -1 marks a record that is not yet saved, as btnNovi sets it.
	''' </summary>
	Private myID As Integer = -1

	''' <summary>
	''' Grid layout file in the user's Documents folder; its presence also decides whether window
	''' size and position are restored.
	''' </summary>
	Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_KontaBudgetForm_GV.xml"
	#End Region

	#Region " Pomocne forme "
        ''' <summary>
        ''' The order matters: the year combo must hold a value before PopulateGrid reads it, and
        ''' isLoading stays True until the end so the year change raised while filling the combo
        ''' does not load the grid a second time.
        ''' </summary>
        Private Sub KontaBudzetForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            isLoading = True
            PopulateCBOGodina()
            PopulateGrid()
            isLockedWindow = False
            Resursi()
            PopulateComboOpcije()
            isLoading = False
        End Sub

        ''' <summary>
        ''' LoadUserSettings runs after InitializeComponent because it needs the grid control to
        ''' exist before it restores the layout into GView.
        ''' </summary>
        Public Sub New()
            InitializeComponent()
            LoadUserSettings()
        End Sub

        Private Sub KontaBudzetForm_HelpButtonClicked(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.HelpButtonClicked
            HelpPoziv(1719)
            ' Cancelling the event stops the default help behaviour after HelpPoziv has run.
            e.Cancel = True
        End Sub

        ''' <summary>
        ''' Sets all visible texts, captions and labels from LR lookups; the labels that show
        ''' looked-up names are emptied here.
        ''' </summary>
        Private Sub Resursi()
            Me.Text = LR(972, -1)
            'MenuForms  Konta Budzeta 

            lblTIP.Text = myTip

            btnNovi.Text = LR(157, 0)
            btnIzmjeni.Text = LR(158, 0)
            btnPrintaj.Text = LR(160, 0)
            btnBrisi.Text = LR(159, 0)
            btnIzlaz.Text = LR(56, 1)

            colKonto.Caption = LR(145, -1)
            colOpis.Caption = LR(146, -1)
            colObrJed.Caption = LR(932, -1)
            ' Each month column caption is the first three characters of the month text plus the
            ' budget or rebalance word, so each month text must have at least three characters or
            ' Substring throws.
            colB01.Caption = LR(801, -1).Substring(0, 3) + " " + LR(972, -1)
            colR01.Caption = LR(801, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB02.Caption = LR(802, -1).Substring(0, 3) + " " + LR(972, -1)
            colR02.Caption = LR(802, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB03.Caption = LR(803, -1).Substring(0, 3) + " " + LR(972, -1)
            colR03.Caption = LR(803, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB04.Caption = LR(804, -1).Substring(0, 3) + " " + LR(972, -1)
            colR04.Caption = LR(804, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB05.Caption = LR(805, -1).Substring(0, 3) + " " + LR(972, -1)
            colR05.Caption = LR(805, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB06.Caption = LR(806, -1).Substring(0, 3) + " " + LR(972, -1)
            colR06.Caption = LR(806, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB07.Caption = LR(807, -1).Substring(0, 3) + " " + LR(972, -1)
            colR07.Caption = LR(807, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB08.Caption = LR(808, -1).Substring(0, 3) + " " + LR(972, -1)
            colR08.Caption = LR(808, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB09.Caption = LR(809, -1).Substring(0, 3) + " " + LR(972, -1)
            colR09.Caption = LR(809, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB10.Caption = LR(810, -1).Substring(0, 3) + " " + LR(972, -1)
            colR10.Caption = LR(810, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB11.Caption = LR(811, -1).Substring(0, 3) + " " + LR(972, -1)
            colR11.Caption = LR(811, -1).Substring(0, 3) + " " + LR(1766, -1)
            colB12.Caption = LR(812, -1).Substring(0, 3) + " " + LR(972, -1)
            colR12.Caption = LR(812, -1).Substring(0, 3) + " " + LR(1766, -1)

            ' Year totals use the same pattern: total budget, total rebalance, and the grand total
            ' in upper case.
            colTB.Caption = LR(557, -1) + " " + LR(972, -1)
            colTR.Caption = LR(557, -1) + " " + LR(1766, -1)
            colTT.Caption = LR(557, -1).ToUpper

            lblKonto.Text = LR(145, -1) + ":"
            lbnKonto.Text = ""
            lblBudget.Text = LR(972, -1)
            lblRebalans.Text = LR(1766, -1)
            lblUkupno.Text = LR(557, -1)
            lblUkupno2.Text = LR(557, -1) + ":"
            lblObrJed.Text = LR(320, -1) + ":"
            lbnObrJed.Text = ""
            lbl01.Text = LR(801, -1) + ":"
            lbl02.Text = LR(802, -1) + ":"
            lbl03.Text = LR(803, -1) + ":"
            lbl04.Text = LR(804, -1) + ":"
            lbl05.Text = LR(805, -1) + ":"
            lbl06.Text = LR(806, -1) + ":"
            lbl07.Text = LR(807, -1) + ":"
            lbl08.Text = LR(808, -1) + ":"
            lbl09.Text = LR(809, -1) + ":"
            lbl10.Text = LR(810, -1) + ":"
            lbl11.Text = LR(811, -1) + ":"
            lbl12.Text = LR(812, -1) + ":"
        End Sub

        ''' <summary>
        ''' Fetches the rows for the company and the year in cboGodina and binds the first returned
        ''' table to the grid, with the hourglass shown throughout.
        ''' </summary>
        Private Sub PopulateGrid()
            SetHourGlass(True)
            Dim clsDS As New DataSet
            Dim clsCB As New CloudBudzet.CloudBudzetClient
            ' Credentials come from the global auto-login values, and the endpoint is resolved by
            ' service name instead of using the configured address.
            clsCB.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            clsCB.ClientCredentials.UserName.Password = gAutoLoginPassword
            clsCB.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBudzet"))
            Dim serErr As String = String.Empty
            Try
                ' CInt of the combo value requires a year to be selected; the client is closed
                ' only after a successful call.
                clsDS = clsCB.Budzet_PopulateGrid(gFirmaGUID, CInt(cboGodina.EditValue))
                clsCB.Close()
                ' Prikazi poruku o gresci 
                If Not String.IsNullOrWhiteSpace(serErr) Then
                    WarningMessage(serErr)
                End If
            Catch ex As System.Net.WebException
                clsCB.Abort()
                SetHourGlass(False)
                GlobalServiceMessage("CloudBudzet-PopulateGrid", ex.ToString)
                Exit Sub
            Catch ex As Exception
                clsCB.Abort()
                SetHourGlass(False)
                WarningMessage(serErr + " " + ex.ToString)
                Exit Sub
            End Try
            ' Makes ID the key of the bound table so rows can be located by ID.
            clsDS.Tables(0).PrimaryKey = New DataColumn() {clsDS.Tables(0).Columns("ID")}
            GControl.DataSource = clsDS.Tables(0)
            clsDS.Dispose()
            SetHourGlass(False)
        End Sub

		''' <summary>
		''' Refills the year list from nizGodina, then selects the current year by position.
		''' </summary>
		Private Sub PopulateCBOGodina()
			Dim n As Integer
			n = Year(Now())
			cboGodina.Properties.Items.Clear()
			For Each god As Integer In nizGodina
				cboGodina.Properties.Items.Add(god)
			Next
			' The index is the current year minus 2010, so year 2010+k selects entry k; this
			' matches the current year only when nizGodina lists consecutive years from 2010 in
			' order.
			cboGodina.SelectedIndex = (n - 2010)
		End Sub

        ''' <summary>
        ''' The saved layout is restored only when the XML file exists; ForceInitialize makes the
        ''' grid build its columns first so the layout can be applied.
        ''' </summary>
        Private Sub LoadUserSettings()
            If File.Exists(putDoXML) Then
                GControl.ForceInitialize()
                GView.RestoreLayoutFromXml(putDoXML)
                Try
                    ' Keys have the form UserID|FormName|Setting; if any key is missing or a value
                    ' fails to convert, the exception is swallowed and the remaining designer
                    ' defaults stay.
                    Me.StartPosition = CInt(GetUser.UserSettings.Item(GetUser.UserID + "|" + Me.Name.ToString & "|StartUp").Value1)
                    Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings.Item(GetUser.UserID + "|" + Me.Name.ToString & "|Size").Value1, GetUser.UserSettings.Item(GetUser.UserID + "|" + Me.Name.ToString & "|Size").Value2)
                    Me.Location = New System.Drawing.Point(GetUser.UserSettings.Item(GetUser.UserID + "|" + Me.Name.ToString & "|Location").Value1, GetUser.UserSettings.Item(GetUser.UserID + "|" + Me.Name.ToString & "|Location").Value2)
                Catch ex As Exception

                End Try
            End If
        End Sub

        ''' <summary>
        ''' Writes the grid layout file and three user settings under the same key pattern that
        ''' LoadUserSettings reads.
        ''' </summary>
        Private Sub SaveUserSettings()
            GView.SaveLayoutToXml(putDoXML)

            Dim saveUS As New classUserSettings(GetUser.UserID, Me.Name.ToString)

            saveUS.SettingName = "Size"
            saveUS.Value1 = Me.ClientSize.Width
            saveUS.Value2 = Me.ClientSize.Height
            GetUser.UserSettings.Save(saveUS, GetUser.UserID + "|" + Me.Name.ToString & "|Size")

            saveUS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
            saveUS.SettingName = "Location"
            saveUS.Value1 = Me.Location.X
            saveUS.Value2 = Me.Location.Y
            GetUser.UserSettings.Save(saveUS, GetUser.UserID + "|" + Me.Name.ToString & "|Location")

            saveUS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
            ' StartUp is stored as 0, which is FormStartPosition.Manual, so on the next start the
            ' restored Location is honoured.
            saveUS.SettingName = "StartUp"
            saveUS.Value1 = 0
            saveUS.Value2 = 0
            GetUser.UserSettings.Save(saveUS, GetUser.UserID + "|" + Me.Name.ToString & "|StartUp")
        End Sub

        ''' <summary>
        ''' Removing the layout file also stops size and position from being restored next time,
        ''' since LoadUserSettings checks for this file; the form closes only when the file was
        ''' there.
        ''' </summary>
        Private Sub DeleteUserSettings()
            If File.Exists(putDoXML) Then
                File.Delete(putDoXML)
                Me.Close()
            End If
        End Sub

        ''' <summary>
        ''' Builds a two-row lookup table, ID 0 to save settings and ID 1 to delete them, and binds
        ''' cboOpcije to it by ID with Naziv displayed.
        ''' </summary>
        Private Sub PopulateComboOpcije()

            Dim clsDT As New DataTable("Opcije")
            clsDT.Columns.Add("ID", Type.GetType("System.Int16"))
            clsDT.Columns.Add("Naziv", Type.GetType("System.String"))
            Dim clsDR As DataRow

            clsDR = clsDT.NewRow
            clsDR("ID") = 0
            clsDR("Naziv") = LR(61, -1)
            clsDT.Rows.Add(clsDR)

            clsDR = clsDT.NewRow
            clsDR("ID") = 1
            clsDR("Naziv") = LR(62, -1)
            clsDT.Rows.Add(clsDR)

            cboOpcije.Properties.DataSource = clsDT
            cboOpcije.Properties.DisplayMember = "Naziv"
            cboOpcije.Properties.ValueMember = "ID"

            ' A single visible column of width 60 shows the Naziv text in the drop-down.
            Dim liComboOpcije As New LookUpColumnInfo("Naziv", "Naziv", 60)
            cboOpcije.Properties.Columns.Add(liComboOpcije)

        End Sub

        ''' <summary>
        ''' Picking an option runs it at once, and the combo is then cleared so the same option can
        ''' be chosen again.
        ''' </summary>
        Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
            If isLoading = False Then
                Dim funk As Object = cboOpcije.EditValue
                If Not funk Is Nothing Then
                    Select Case funk.ToString

                        Case "0"
                            SaveUserSettings()
                        Case "1"
                            DeleteUserSettings()
                    End Select
                    ' Setting Nothing raises this event again; the Nothing check above makes that
                    ' second pass do nothing.
                    cboOpcije.EditValue = Nothing
                End If
            End If
        End Sub

        ''' <summary>
        ''' After load, each year change reloads the grid for the newly selected year.
        ''' </summary>
        Private Sub cboGodina_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGodina.SelectedIndexChanged
            If isLoading = False Then
                PopulateGrid()
            End If
        End Sub

        ''' <summary>
        ''' Applies three rules in turn, each able only to disable further: an empty grid, offline
        ''' mode, then the user's Sifrarnici right for the current company.
        ''' </summary>
        Private Sub ButtonsEnabled()

            If GView.RowCount = 0 Then
                btnIzmjeni.Enabled = False
                btnBrisi.Enabled = False
                btnPrintaj.Enabled = False
            Else
                btnIzmjeni.Enabled = True
                btnBrisi.Enabled = True
                btnPrintaj.Enabled = True
            End If

            ' Offline mode disables every change button but leaves printing available.
            If gOnlineOffLine = OnlineOffLine.OffLine Then
                btnIzmjeni.Enabled = False
                btnBrisi.Enabled = False
                btnNovi.Enabled = False
            End If

            ' Rights below 2 allow no changes; 2 allows only New; 3 allows everything but Delete;
            ' 4 allows everything but Edit; other values add no restriction.
            If GetUser.UserRights.Item(gFirmaGUID).Sifrarnici < 2 Then
                btnIzmjeni.Enabled = False
                btnBrisi.Enabled = False
                btnNovi.Enabled = False
            ElseIf GetUser.UserRights.Item(gFirmaGUID).Sifrarnici = 2 Then
                btnIzmjeni.Enabled = False
                btnBrisi.Enabled = False
            ElseIf GetUser.UserRights.Item(gFirmaGUID).Sifrarnici = 3 Then
                btnBrisi.Enabled = False
            ElseIf GetUser.UserRights.Item(gFirmaGUID).Sifrarnici = 4 Then
                btnIzmjeni.Enabled = False
            End If
        End Sub
	#End Region

	#Region " Navigacija "
        ''' <summary>
        ''' Clears the edit panel for a new record and puts focus on the account field.
        ''' </summary>
        Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
            ' The Enabled check keeps a direct call from starting a record when rights or offline
            ' mode have disabled the button.
            If btnNovi.Enabled = True Then
                myID = -1
                isNew = True
                LockBasicWindow(True)
                ClearFields()
                ' Racunaj runs on the zeroed amounts so the panel starts in a consistent state.
                Racunaj()
                txtKonto.Enabled = True
                txtKonto.Select() : txtKonto.Focus()
            End If
        End Sub

        Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
            Izmjeni()
        End Sub

        Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
            Brisi()
        End Sub

        ''' <summary>
        ''' In edit mode this button is the save button; LockBasicWindow changes its text to match.
        ''' </summary>
        Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
            If isLockedWindow = True Then
                ' u edit modu
                Snimi()
            Else
                Printaj()
            End If
        End Sub

        ''' <summary>
        ''' In edit mode this cancels and returns to the grid; otherwise it closes the form. The
        ''' Sviraj argument differs for each case.
        ''' </summary>
        Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
            If isLockedWindow = True Then
                Sviraj("OTKAZ")
                LockBasicWindow(False)
                ' Needed after unlocking because edit mode had forced the Print button on and the
                ' base buttons visible; this reapplies the row-count, offline and rights rules.
                ButtonsEnabled()
            Else
                Sviraj("IZLAZ")
                Me.Close()
            End If
        End Sub

        ''' <summary>
        ''' True shows the edit panel over the grid's place and hides the browse buttons and options
        ''' combo; False reverses this and moves focus back.
        ''' </summary>
        Private Sub LockBasicWindow(ByVal ulaz As Boolean)
            If ulaz = True Then
                isLockedWindow = True
                'panel
                PNL.Location = New System.Drawing.Point(10, 12)
                'browser into background
                GControl.Visible = False
                'panel
                PNL.Visible = True
                'basis
                btnNovi.Visible = False
                btnIzmjeni.Visible = False
                btnBrisi.Visible = False
                'edit
                btnPrintaj.Enabled = True
                ' Edit-mode captions for the Print and Exit buttons; the False branch restores the
                ' browse-mode texts used in Resursi.
                btnPrintaj.Text = LR(162, 0)
                btnIzlaz.Text = LR(15, 0)
                cboOpcije.Visible = False
            Else
                isLockedWindow = False
                'browser into foreground
                GControl.Visible = True
                'panel
                PNL.Visible = False
                'basis
                btnNovi.Visible = True
                btnIzmjeni.Visible = True
                btnBrisi.Visible = True
                btnPrintaj.Text = LR(160, 0)
                btnIzlaz.Text = LR(56, 1)
                cboOpcije.Visible = True
                ' After a new record focus returns to the New button for quick repeated entry;
                ' otherwise it goes to the grid.
                If isNew = True Then
                    btnNovi.Focus()
                Else
                    GControl.Focus()
                End If

            End If
        End Sub

        ''' <summary>
        ''' Empties the account and unit fields, sets all 24 monthly amounts to 0 and the month and
        ''' year totals to 0 with two decimals, and shows the selected year.
        ''' </summary>
        Private Sub ClearFields()
            txtKonto.Text = ""
            lbnKonto.Text = ""
            txtObrJed.Text = ""
            lbnObrJed.Text = ""
            ceB01.EditValue = 0 : ceB02.EditValue = 0 : ceB03.EditValue = 0 : ceB04.EditValue = 0 : ceB05.EditValue = 0 : ceB06.EditValue = 0
            ceB07.EditValue = 0 : ceB08.EditValue = 0 : ceB09.EditValue = 0 : ceB10.EditValue = 0 : ceB11.EditValue = 0 : ceB12.EditValue = 0
            ceR01.EditValue = 0 : ceR02.EditValue = 0 : ceR03.EditValue = 0 : ceR04.EditValue = 0 : ceR05.EditValue = 0 : ceR06.EditValue = 0
            ceR07.EditValue = 0 : ceR08.EditValue = 0 : ceR09.EditValue = 0 : ceR10.EditValue = 0 : ceR11.EditValue = 0 : ceR12.EditValue = 0
            txt01.Text = FormatNumber(0, 2) : txt02.Text = FormatNumber(0, 2) : txt03.Text = FormatNumber(0, 2) : txt04.Text = FormatNumber(0, 2) : txt05.Text = FormatNumber(0, 2) : txt06.Text = FormatNumber(0, 2)
            txt07.Text = FormatNumber(0, 2) : txt08.Text = FormatNumber(0, 2) : txt09.Text = FormatNumber(0, 2) : txt10.Text = FormatNumber(0, 2) : txt11.Text = FormatNumber(0, 2) : txt12.Text = FormatNumber(0, 2)
            txtTB.Text = FormatNumber(0, 2) : txtTR.Text = FormatNumber(0, 2) : txtTT.Text = FormatNumber(0, 2)
            ' Copies the selected year into the panel header, so the new record belongs to the
            ' year shown in the grid.
            lblGodina.Text = cboGodina.EditValue
        End Sub
	#End Region

    ''' <summary>
    ''' Shared handler for all 24 amount editors.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles ceB01.GotFocus, ceB02.GotFocus, ceB03.GotFocus, ceB04.GotFocus, ceB05.GotFocus, ceB06.GotFocus,
            ceB07.GotFocus, ceB08.GotFocus, ceB09.GotFocus, ceB10.GotFocus, ceB11.GotFocus, ceB12.GotFocus,
            ceR01.GotFocus, ceR02.GotFocus, ceR03.GotFocus, ceR04.GotFocus, ceR05.GotFocus, ceR06.GotFocus,
            ceR07.GotFocus, ceR08.GotFocus, ceR09.GotFocus, ceR10.GotFocus, ceR11.GotFocus, ceR12.GotFocus
        ' Late-bound call on Object; selecting the whole value lets typing replace the amount
        ' instead of adding to it.
        sender.SelectAll()
    End Sub

    Private Sub ceIznosi_LostFocus(sender As Object, e As EventArgs) _
        Handles ceB01.LostFocus, ceB02.LostFocus, ceB03.LostFocus, ceB04.LostFocus, ceB05.LostFocus, ceB06.LostFocus,
            ceB07.LostFocus, ceB08.LostFocus, ceB09.LostFocus, ceB10.LostFocus, ceB11.LostFocus, ceB12.LostFocus,
            ceR01.LostFocus, ceR02.LostFocus, ceR03.LostFocus, ceR04.LostFocus, ceR05.LostFocus, ceR06.LostFocus,
            ceR07.LostFocus, ceR08.LostFocus, ceR09.LostFocus, ceR10.LostFocus, ceR11.LostFocus, ceR12.LostFocus
        ' The month and year totals follow each changed amount.
        Racunaj()
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts on the grid: Enter edits the current row and Delete deletes it.
    ''' </summary>
    Private Sub GView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double click opens the row.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            ' Negative handles are not data rows, for example group rows, so there is nothing to
            ' edit.
            If e.RowHandle < 0 Then Exit Sub
            Izmjeni()
        End If
    End Sub

    ''' <summary>
    ''' Rechecks the buttons whenever rows are loaded, filtered or removed, so Edit, Delete and
    ''' Print follow an empty or non-empty grid.
    ''' </summary>
    Private Sub GView_RowCountChanged(sender As Object, e As EventArgs) Handles GView.RowCountChanged
        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' An empty field clears the name. A known account shows its name; otherwise the chart of
    ''' accounts opens pre-filled with the typed text.
    ''' </summary>
    Private Sub txtKonto_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKonto.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            Dim cKonta As New classKonta(txt.Text)
            ' An empty name means the account was not found, so the chart of accounts opens with the typed text.
            If cKonta.NazivKonta <> "" Then
                lbnKonto.Text = cKonta.NazivKonta
            Else
                Dim f As New KontniPlanForm()
                f.SetKontaCallBack = AddressOf KontoCallback
                ' A leading minus searches by name, so "-cash" searches names while "200" searches
                ' codes.
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                f.PosiljalacVrijednost = txt.Text
                ' If the dialog is not confirmed, the field is cleared and validation is
                ' cancelled, which keeps focus in it; because the text is now empty, the next
                ' attempt to leave passes.
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    lbnKonto.Text = ""
                    e.Cancel = True
                End If
                f.Close()
            End If
            ' Disposed on both branches, after any dialog has finished.
            cKonta.Dispose()
        Else
            lbnKonto.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Called by the chart-of-accounts dialog on selection; fills the code and name before the
    ''' dialog returns.
    ''' </summary>
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        txtKonto.Text = konto
        lbnKonto.Text = naziv
    End Sub

    ''' <summary>
    ''' Same flow as the account field, but for the unit lookup using classObrJed and ObrJedForm.
    ''' </summary>
    Private Sub txtObrJed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        Dim DT As DataRow
        If Not ctl.Text = "" Then
            DT = classObrJed.GetObrJed(ctl.Text)
            ' An empty OJ_NAZIV in the returned row is taken to mean the unit was not found, which
            ' opens the picker.
            If DT("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = DT("OJ_NAZIV")
            Else
                Dim cObrJed = New ObrJedForm
                cObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf Me.ObrJedCallBack)
                If ctl.Text.StartsWith("-") Then
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                cObrJed.PosiljalacVrijednost = ctl.Text
                ' A non-OK result clears the unit field and its name and cancels validation, as
                ' for the account field.
                If cObrJed.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = ""
                    lbnObrJed.Text = ""
                    e.Cancel = True
                End If
                cObrJed.Close()
            End If
        Else
            lbnObrJed.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Called by ObrJedForm on selection; writes the chosen unit ID and name into the panel.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub
End Class
