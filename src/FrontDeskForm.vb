' Loads the "Rez" and "Sobe" tables from the CloudHotel service into DSMain and binds them to the
' PosjeteStorage appointments and resources, giving each room row a composited status-icon strip
' first. Filter combos (type/category, company, group), the unassigned check box and the
' months-before/after window feed every reload through PopulateSC. Load fills all combos and
' restores window settings while isLoading is True, so their change handlers stay silent until one
' initial PopulateSC runs. Context-menu and double-click actions open other windows or call
' checkout services, then reload through PopulateSC. Each service call builds its own client,
' closes it on success and aborts it on failure.
Imports LineWin
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraReports.UI


Public Class FrontDeskForm
#Region "Constants/Variables"
  ''' <summary>
  ''' Starts True and stays True until Load has filled every combo. Each change handler exits while
  ''' it is True, so setting the combos' initial EditValue does not start one service reload per
  ''' combo.
  ''' </summary>
  Private isLoading As Boolean = True

  ''' <summary>
  ''' Layout file in the user's Documents folder. SaveUserSettings writes SC's layout here.
  ''' LoadUserSettings applies stored size and location only when this file exists, and
  ''' DeleteUserSettings removes it.
  ''' </summary>
  Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_FrontDeskForm_SC.xml"
  ''' <summary>
  ''' Replaced whole by each successful PopulateSC call. Its "Rez" and "Sobe" tables become the
  ''' storage data sources, so their column names must match the mappings set there.
  ''' </summary>
  Dim DSMain As New DataSet

  ''' <summary>
  ''' PopulateSC branches on this when a date is passed: 1 ignores SetDate and centres on now, while
  ''' 0 and any other value start at SetDate.
  ''' </summary>
  Dim IsTimeLine As Int16 = 0
  Dim MyIsSize As Int32 = 0

  ''' <summary>
  ''' Pixel divisor in VelicinaSlotova, turning form height into a row count.
  ''' </summary>
  Dim SizeKoef As Double = 39
  Dim fResources As ResourcesForm
  Dim MyText As String = "Front Desk"

  ''' <summary>
  ''' Months before and after sent to the service as the loaded window. Option 2 of cboOpcije sets
  ''' both working values to 0 and option 3 puts back these defaults (2 and 15).
  ''' </summary>
  Dim def_tolMjeseci_Prije As Int16 = 2
  Dim def_tolMjeseci_Poslje As Int16 = 15
  Dim tolMjeseci_Prije As Int16 = def_tolMjeseci_Prije
  Dim tolMjeseci_Poslje As Int16 = def_tolMjeseci_Poslje

#End Region

#Region "Constractor/Destractor"
  Sub New()

    InitializeComponent()

  End Sub

#End Region

#Region "Form Events"
  ''' <summary>
  ''' The order matters. Captions come first, then the option, type/category, company and group
  ''' combos, whose initial values ("0", "", 0) PopulateSC reads as "no filter". Window settings and
  ''' the year list follow. Only then is isLoading cleared and the first load run without a date, so
  ''' the view opens on today.
  ''' </summary>
  Private Sub FrontDeskForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Me.Cursor = Cursors.WaitCursor

    isLoading = True

    Resursi()
    PopulateComboOpcije()

    PopulateCboTipKat()
    PopulateCboFirme()
    PopulateCboGrupe()

    LoadUserSettings()
    PopulateCBOGodine()
    isLoading = False

    PopulateSC()
    VelicinaSlotova()

    ' Default for the date box used by cmdDatum.
    cboDatum.EditValue = Now

    Me.Cursor = Cursors.Default

  End Sub

  Private Sub FrontDeskForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    ' Drops the global reference to this form when it closes.
    fHotFrontDesk = Nothing
  End Sub

  ''' <summary>
  ''' Scrolls one resource row per wheel notch. A positive Delta moves up unless the first row is
  ''' already shown. A negative Delta moves down until the first visible index equals the last
  ''' resource index. With 30 resources the index stops at 29.
  ''' </summary>
  Private Sub SC_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SC.MouseWheel
    Dim firstVisibleIndex As Integer = SC.ActiveView.FirstVisibleResourceIndex
    If e.Delta > 0 AndAlso firstVisibleIndex <> 0 Then
      SC.ActiveView.FirstVisibleResourceIndex -= 1
    End If
    If e.Delta < 0 AndAlso firstVisibleIndex <> SC.Storage.Resources.Count - 1 Then
      SC.ActiveView.FirstVisibleResourceIndex += 1
    End If
  End Sub


#End Region

#Region "Functions"
  ''' <summary>
  ''' Title is "Front Desk - " plus the hotel name. Setting CancelButton makes Escape run the same
  ''' btnIzlaz path as a click. Captions come from LR with fixed ids.
  ''' </summary>
  Private Sub Resursi()

    Me.Text = MyText & " - " & gHotel_ObjekatNaziv
    Me.CancelButton = btnIzlaz

    btnIzlaz.Text = LR(56, 1)
    btnToday.Text = LR(1378, -1)
    btnPrint.Text = LR(160, 0)
    ceSaUnassigned.Text = LR(1403, -1)

    ' The radio items' order matters: TimeLine, new-appointment dates and walk-in dates all branch
    ' on EditValue 0, 1 or 2.
    rgTimeLine.Properties.Items(0).Description = LR(813, -1)
    rgTimeLine.Properties.Items(1).Description = LR(3102, -1)
    rgTimeLine.Properties.Items(2).Description = LR(3103, -1)

  End Sub

  ''' <summary>
  ''' Rebuilds everything SC shows. It reads the filters, fetches both tables, binds appointments,
  ''' builds one icon strip per room, binds resources and positions the view. When SetDate is
  ''' omitted it is Nothing, which is Date.MinValue, and that is what the service receives.
  ''' </summary>
  Friend Sub PopulateSC(Optional ByVal SetDate As Date = Nothing)

    Dim MyError As String = ""
    Dim myTip As String
    Dim myKat As String
    Dim myFirma As String = ""
    Dim myGrupa As Integer = 0
    Dim i As Integer = 0

    Dim is_Refresh As Boolean

    ' Old tables are detached first. A failed or rejected call exits before any rebinding, so the
    ' storage keeps the tables it was last bound to.
    If DSMain.Tables.Contains("Rez") Then DSMain.Tables.Remove("Rez")
    If DSMain.Tables.Contains("Sobe") Then DSMain.Tables.Remove("Sobe")

    ' Nothing or "0" means all types and categories, sent as the "%" wildcard. Any other value
    ' must hold "tip|kat", because splitarray(1) is read: "3|7" gives myTip "3" and myKat "7".
    If cboTipKat.EditValue Is Nothing OrElse cboTipKat.EditValue = "0" Then
      myTip = "%"
      myKat = "%"
    Else
      Dim splitarray() As String = cboTipKat.EditValue.ToString.Split(CChar("|"))
      myTip = splitarray(0)
      myKat = splitarray(1)
    End If

    ' "" is the inserted zero row of cboFirme and means every company. Group 0 is the unfiltered
    ' group choice.
    If cboFirme.EditValue = "" Then
      myFirma = ""
    Else
      myFirma = cboFirme.EditValue
    End If

    If cboGrupa.EditValue = 0 Then
      myGrupa = 0
    Else
      myGrupa = cboGrupa.EditValue
    End If

		' Credentials come from the auto-login globals and the endpoint from Get_BL_Service_URI.
		' The same client pattern repeats in every service call of this form.
		Dim BL As New CloudHotel.CloudHotelClient
    BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    BL.ClientCredentials.UserName.Password = gAutoLoginPassword
		BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

    Try
			' MyError comes back from the service. A non-empty text is shown and the method stops
			' before binding.
			DSMain = BL.FrontDesk_PopulateSC(gFirmaGUID, gHotel_ObjekatID, _
                                       SetDate, myTip, myKat, myFirma, myGrupa, ceSaUnassigned.Checked, _
                                       tolMjeseci_Prije, tolMjeseci_Poslje, MyError)
      BL.Close()

			If MyError <> "" Then
				WarningMessage(MyError)
				Exit Sub
			End If

		Catch myEx As System.Net.WebException
			' A WebException goes to GlobalServiceMessage and any other error becomes a warning
			' with its full text. Both abort the channel and leave the display as it was.
			BL.Abort()
			GlobalServiceMessage("FrontDeskForm-PopulateSC", myEx.ToString)
			Exit Sub
		Catch ex As Exception
			BL.Abort()
			WarningMessage("FrontDeskForm-PopulateSC: " & ex.ToString)
			Exit Sub
		End Try

		'SET DS-to-SCHEDULER
		SC.BeginUpdate()
		' The mappings name columns of the "Rez" table, so the service must return MyStart, MyEnd
		' and the other My* columns. BeginUpdate and EndUpdate batch the rebinding into one
		' redraw.
		PosjeteStorage.Appointments.DataSource = DSMain.Tables("Rez")
		PosjeteStorage.Appointments.Mappings.Start = "MyStart"
		PosjeteStorage.Appointments.Mappings.End = "MyEnd"
		PosjeteStorage.Appointments.Mappings.Label = "MyLabel"
		PosjeteStorage.Appointments.Mappings.Subject = "MySubject"
		PosjeteStorage.Appointments.Mappings.Location = "MyLocation"
		PosjeteStorage.Appointments.Mappings.ResourceId = "MyResourceId"
		PosjeteStorage.Appointments.Mappings.Description = "MyDescription"
		PosjeteStorage.Appointments.Mappings.RecurrenceInfo = "MyRecurrenceInfo"

    Dim pictureData1 As Byte()
    Dim pictureData2 As Byte()
    Dim pictureData3 As Byte()
    Dim pictureData4 As Byte()
    Dim pictureData5 As Byte()
    Dim MyHCStatus As Int32
    Dim MyMTStatus As Int32
    Dim MyPOStatus As Int32

    Dim MySem1 As Int32 = 14  'crveni
    Dim MySem2 As Int32 = 15  'zeleni


		' For each room, draws a 16-pixel-high strip with up to four icons at x 0, 17, 34 and 51.
		' It saves the strip as PNG bytes into MySlika, which is mapped as the resource image
		' below.
		For i = 0 To DSMain.Tables("Sobe").Rows.Count - 1

			Dim pictureImage1 As Image
			Dim pictureImage2 As Image
			Dim pictureImage3 As Image
			Dim pictureImage4 As Image
			Dim pictureImage5 As Image

			' Image indexes are offsets into MainForm's status image list. HC is used as is, with
			' 5 replaced by 16. MT is shifted by 5 and PO by 10, so MT 2 gives image 7 and PO 3
			' gives image 13. Null becomes 0 through NullToNula.
			MyHCStatus = Convert.ToInt32(NullToNula(DSMain.Tables("Sobe").Rows(i)("MyHCStatus")))
			If MyHCStatus = 5 Then MyHCStatus = 16 'out of order slike
			MyMTStatus = 5 + Convert.ToInt32(NullToNula(DSMain.Tables("Sobe").Rows(i)("MyMTStatus")))
			MyPOStatus = 10 + Convert.ToInt32(NullToNula(DSMain.Tables("Sobe").Rows(i)("MyPOStatus")))

			pictureImage1 = MainForm.imlHotelStatusi.Images(MyHCStatus)
			pictureImage2 = MainForm.imlHotelStatusi.Images(MyMTStatus)
			pictureImage3 = MainForm.imlHotelStatusi.Images(MyPOStatus)

			pictureImage4 = MainForm.imlHotelStatusi.Images(MySem1)
			pictureImage5 = MainForm.imlHotelStatusi.Images(MySem2)

			Dim newImage As Image
			' Width is 51 plus one icon width, so the fourth icon drawn at x 51 fits. With
			' 16-pixel icons the strip is 67 by 16.
			Dim combinedImage As New Bitmap(51 + MainForm.imlHotelStatusi.ImageSize.Width, 16)
			Using graph As Graphics = Graphics.FromImage(combinedImage)

				' The tests use the raw column values, not the shifted indexes. A status of "0"
				' leaves its slot empty, even though its image was fetched above.
				If (DSMain.Tables("Sobe").Rows(i)("MyHCStatus") <> "0") Then
					graph.DrawImage(pictureImage1, 0, 0)
				End If
				If (DSMain.Tables("Sobe").Rows(i)("MyMTStatus") <> "0") Then
					graph.DrawImage(pictureImage2, 17, 0)
				End If
				If (DSMain.Tables("Sobe").Rows(i)("MyPOStatus") <> "0") Then
					graph.DrawImage(pictureImage3, 34, 0)
				End If

				' The fourth slot is always drawn: SEMAFOR 2 picks MySem2 and any other value
				' picks MySem1.
				If DSMain.Tables("Sobe").Rows(i)("SEMAFOR") = 2 Then
					graph.DrawImage(pictureImage5, 51, 0)
				Else
					graph.DrawImage(pictureImage4, 51, 0)
				End If
			End Using
			newImage = combinedImage

			Dim objBitmap As Bitmap = CType(newImage, Bitmap)
			Dim objMemoryStream As New System.IO.MemoryStream()

			' The bitmap is encoded as PNG so the byte array can sit in the MySlika column, where
			' the resource image mapping reads it.
			objBitmap.Save(objMemoryStream, System.Drawing.Imaging.ImageFormat.Png)
			Dim rew As Byte() = objMemoryStream.GetBuffer()
			objMemoryStream.Close()
			combinedImage.Dispose()
			pictureImage1.Dispose()
			pictureImage2.Dispose()
			pictureImage3.Dispose()
			pictureImage4.Dispose()
			pictureImage5.Dispose()

			If rew IsNot Nothing Then
				DSMain.Tables("Sobe").Rows(i)("MySlika") = rew
			End If
		Next

		' Resources are bound only after every MySlika value is filled. MyId becomes the resource
		' id that the handlers below read back as the room id.
		PosjeteStorage.Resources.DataSource = DSMain.Tables("Sobe")
		PosjeteStorage.Resources.Mappings.Caption = "MyCaption"
		PosjeteStorage.Resources.Mappings.Id = "MyId"
		PosjeteStorage.Resources.Mappings.Image = "MySlika"

		' With no date, the view starts two days before now and scrolls to today, so a day D opens
		' with D-2 as its start.
		If SetDate = Nothing Then
			SC.Start = DateAdd(DateInterval.Day, -2, Now)
			SC.GoToDate(Now)
		Else
			If IsTimeLine = 0 Then
				SC.Start = SetDate
				SC.GoToDate(SetDate)
			ElseIf IsTimeLine = 1 Then
				SC.Start = DateAdd(DateInterval.Day, -2, Now)
				SC.GoToDate(Now)
			Else
				SC.Start = SetDate
				SC.GoToDate(SetDate)
			End If
		End If

		SC.EndUpdate()

	End Sub
  ''' <summary>
  ''' The service returns a table with VM/DM columns. Its copy is bound with one visible DM column,
  ''' and "0" is selected, which PopulateSC treats as the wildcard. On a service error the combo
  ''' stays unbound and its value stays Nothing, which PopulateSC also reads as the wildcard.
  ''' </summary>
  Private Sub PopulateCboTipKat()
    Dim ds As New DataSet("DS")

    Dim BL As New CloudHotel.CloudHotelClient
    BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    BL.ClientCredentials.UserName.Password = gAutoLoginPassword
    BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

    Try
      ds = BL.FrontDesk_PopulateTipKat(gFirmaGUID, gHotel_ObjekatID, gLanguage)
      BL.Close()

    Catch myEx As System.Net.WebException
      BL.Abort()
      GlobalServiceMessage("FrontDeskForm-PopulateCboTipKat", myEx.ToString)
      Exit Sub
    Catch ex As Exception
      BL.Abort()
      WarningMessage(ex.ToString)
      Exit Sub
    End Try

    ' Copying gives the combo its own table, independent of ds, which is disposed below.
    Me.cboTipKat.Properties.DataSource = ds.Tables(0).Copy
    Me.cboTipKat.Properties.ValueMember = "VM"
    Me.cboTipKat.Properties.DisplayMember = "DM"

    Dim CI0 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)

    Me.cboTipKat.Properties.Columns.Add(CI0)

    ds.Dispose()

    Me.cboTipKat.EditValue = "0"

  End Sub
  ''' <summary>
  ''' Builds the company list from a copy of classPartneri.cachePartneri, so the cache is left
  ''' unchanged. Partner code and name are renamed to VM/DM to match the other combos, and a zero
  ''' row with VM "" is added to mean "all companies".
  ''' </summary>
  Private Sub PopulateCboFirme()
    Dim tabela As DataTable = classPartneri.cachePartneri.Copy()

    tabela.Columns("P_SIFRA").ColumnName = "VM"
    tabela.Columns("P_NAZIV").ColumnName = "DM"
    tabela.Columns.Add("MYFILTER", GetType(Integer)).DefaultValue = 1

    Dim ZeroRow As DataRow = tabela.NewRow
    ZeroRow("VM") = ""
    ZeroRow("DM") = "<" & LR(3096, -1) & ">"
    ZeroRow("MYFILTER") = 0
    ' The zero row gets MYFILTER 0 and is inserted at index 0. AcceptChanges marks all rows as
    ' unchanged before the view is built.
    tabela.Rows.InsertAt(ZeroRow, 0)
    tabela.AcceptChanges()

    Dim dw As DataView = New DataView(tabela)
    ' Sorting by VM keeps the zero row first, because an empty code sorts before any non-empty
    ' one. ToTable fixes that order in the bound copy.
    dw.Sort = "VM"

    Me.cboFirme.Properties.DataSource = dw.ToTable.Copy
    Me.cboFirme.Properties.ValueMember = "VM"
    Me.cboFirme.Properties.DisplayMember = "DM"

    Dim CI0 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
    Me.cboFirme.Properties.Columns.Add(CI0)

    tabela.Dispose()
    dw.Dispose()
    Me.cboFirme.EditValue = ""
  End Sub
  ''' <summary>
  ''' Same service-and-bind pattern as the type/category combo, with 0 selected as "no group".
  ''' </summary>
  Private Sub PopulateCboGrupe()

    Dim ds As New DataSet("DS")
    Dim BL As New CloudHotel.CloudHotelClient
    BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    BL.ClientCredentials.UserName.Password = gAutoLoginPassword
    BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

    Try
      ds = BL.FrontDesk_PopulateGrupe(gFirmaGUID, gHotel_ObjekatID, gLanguage)
      BL.Close()

    Catch myEx As System.Net.WebException
      BL.Abort()
      GlobalServiceMessage("FrontDeskForm-PopulateCboGrupe", myEx.ToString)
      Exit Sub
    Catch ex As Exception
      BL.Abort()
      WarningMessage(ex.ToString)
      Exit Sub
    End Try

    Me.cboGrupa.Properties.DataSource = ds.Tables(0).Copy
    Me.cboGrupa.Properties.ValueMember = "VM"
    Me.cboGrupa.Properties.DisplayMember = "DM"

    Dim CI9 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)

    Me.cboGrupa.Properties.Columns.Add(CI9)

    ds.Dispose()

    Me.cboGrupa.EditValue = 0

  End Sub 'PopulateCboGrupe
  ''' <summary>
  ''' Year list for the month buttons, with 21 text rows from 2010 to 2030. The current year is
  ''' selected as text, because the value member is the string column.
  ''' </summary>
  Private Sub PopulateCBOGodine()

    Dim tabela As New DataTable

    tabela.Columns.Add("DM", GetType(String))

    For Godina As Integer = 2010 To 2030

      Dim myRow As DataRow = tabela.NewRow

      myRow("DM") = Godina.ToString

      tabela.Rows.Add(myRow)

    Next

    Me.cboGodina.Properties.DataSource = tabela
    Me.cboGodina.Properties.ValueMember = "DM"
    Me.cboGodina.Properties.DisplayMember = "DM"

    Dim CI0 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 80)

    Me.cboGodina.Properties.Columns.Add(CI0)

    tabela.Dispose()

    Me.cboGodina.EditValue = Year(Now).ToString

  End Sub 'PopulateCBOGodine
  ''' <summary>
  ''' A command list rather than a filter: IDs 0 to 3 are dispatched in cboOpcije_EditValueChanged.
  ''' Rows 0 and 1 take their text from LR, and rows 2 and 3 have fixed text.
  ''' </summary>
  Private Sub PopulateComboOpcije()

    Dim mDS As New DataTable("Opcije")

    mDS.Columns.Add("ID", Type.GetType("System.Int16"))
    mDS.Columns.Add("Naziv", Type.GetType("System.String"))


    With mDS

      Dim myrow As DataRow

      myrow = mDS.NewRow
      myrow("ID") = 0
      myrow("Naziv") = LR(61, -1)

      mDS.Rows.Add(myrow)

      myrow = mDS.NewRow
      myrow("ID") = 1
      myrow("Naziv") = LR(62, -1)

      mDS.Rows.Add(myrow)

      myrow = mDS.NewRow
      myrow("ID") = 2
      myrow("Naziv") = "Puna Historija"

      mDS.Rows.Add(myrow)

      myrow = mDS.NewRow
      myrow("ID") = 3
      myrow("Naziv") = "Kratka Historija"

      mDS.Rows.Add(myrow)

    End With

    Me.cboOpcije.Properties.DataSource = mDS
    Me.cboOpcije.Properties.DisplayMember = "Naziv"
    Me.cboOpcije.Properties.ValueMember = "ID"

    Dim CI0 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)

    Me.cboOpcije.Properties.Columns.Add(CI0)

  End Sub 'PopulateComboOpcije
  ''' <summary>
  ''' Picking an option runs it, and then the value is cleared. The same option can be picked again,
  ''' and the clearing call re-enters this handler only to return on the Nothing check.
  ''' </summary>
  Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
    If isLoading = True Then Exit Sub

    Dim fDataValue As Object = cboOpcije.EditValue
    If fDataValue Is Nothing Then Return

    Dim fDataValueStr As String = fDataValue.ToString
    ' "2" sets both month windows to 0 and reloads. "3" puts back 2 and 15 and reloads. Either
    ' window stays in force for all later reloads until changed again.
    Select Case fDataValueStr
      Case "0"
        SaveUserSettings()
      Case "1"
        DeleteUserSettings()
      Case "2"
        tolMjeseci_Prije = 0
        tolMjeseci_Poslje = 0
        PopulateSC()
      Case "3"
        tolMjeseci_Prije = def_tolMjeseci_Prije
        tolMjeseci_Poslje = def_tolMjeseci_Poslje
        PopulateSC()
    End Select

    ' Clearing is reached after every option. After option 1 the form may already be closing.
    Me.cboOpcije.EditValue = Nothing
  End Sub 'cboOpcije_EditValueChanged
  ''' <summary>
  ''' Acts only when the layout file exists. Setting keys are "UserID|FormName|Setting". Any failure
  ''' ends the Try silently, so settings applied before the failing one stay. For example, if Size
  ''' is missing, StartPosition is set but size and location are not.
  ''' </summary>
  Private Sub LoadUserSettings()

    If System.IO.File.Exists(putDoXML) Then
      Try
        ' StartPosition is restored first, so a stored value 0 (FormStartPosition.Manual) lets the
        ' Location set below take effect.
        Me.StartPosition = CType(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1, System.Windows.Forms.FormStartPosition)
        Me.ClientSize = New Size(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|" & "Size").Value2)
        Me.Location = New Point(CInt(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), CInt(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))

      Catch ex As Exception
      End Try
    End If

  End Sub 'LoadUserSettings
  ''' <summary>
  ''' Writes SC's layout to the XML file, then three settings under keys of the form
  ''' "UserID|FormName|Setting". Size keeps width and height, Location keeps X and Y, and StartUp
  ''' keeps 0.
  ''' </summary>
  Private Sub SaveUserSettings()

    SC.SaveLayoutToXml(putDoXML)

    Dim nS As classUserSettings = New classUserSettings(GetUser().UserID, Me.Name.ToString)
    nS.SettingName = "Size"
    nS.Value1 = Me.ClientSize.Width
    nS.Value2 = Me.ClientSize.Height
    GetUser.UserSettings.Save(nS, GetUser().UserID & "|" & Me.Name.ToString & "|" & "Size")

    nS = New classUserSettings(GetUser().UserID, Me.Name.ToString)
    nS.SettingName = "Location"
    nS.Value1 = Me.Location.X
    nS.Value2 = Me.Location.Y
    GetUser.UserSettings.Save(nS, GetUser().UserID & "|" & Me.Name.ToString & "|" & "Location")

    nS = New classUserSettings(GetUser().UserID, Me.Name.ToString)
    nS.SettingName = "StartUp"
    ' 0 is FormStartPosition.Manual, so the saved Location is honoured on the next load.
    nS.Value1 = 0
    nS.Value2 = 0
    GetUser.UserSettings.Save(nS, GetUser().UserID & "|" & Me.Name.ToString & "|" & "StartUp")

  End Sub 'SaveUserSettings
  ''' <summary>
  ''' With the file present, it deletes the file and closes the form, and the next opening skips the
  ''' stored size and location. With no file, nothing happens and the form stays open.
  ''' </summary>
  Private Sub DeleteUserSettings()

    If System.IO.File.Exists(putDoXML) Then
      System.IO.File.Delete(putDoXML)
      Me.Close()
    End If

  End Sub 'DeleteUserSettings

  ''' <summary>
  ''' Every choice switches to the Timeline view and changes only the width of scale item 4, so the
  ''' Scales collection must have at least five items. For a 1200-pixel-wide SC the widths are 42,
  ''' 120 and 1000.
  ''' </summary>
  Private Sub TimeLine()

    Select Case rgTimeLine.EditValue
      Case 0
        SC.ActiveViewType = SchedulerViewType.Timeline
        SC.TimelineView.Scales.Item(4).Width = 42
      Case 1
        SC.ActiveViewType = SchedulerViewType.Timeline
        SC.TimelineView.Scales.Item(4).Width = Me.SC.Width / 10
      Case 2
        SC.ActiveViewType = SchedulerViewType.Timeline
        SC.TimelineView.Scales.Item(4).Width = Me.SC.Width - 200
    End Select

  End Sub

  ''' <summary>
  ''' Sviraj is called with "IZLAZ" before closing. Escape reaches this same handler through
  ''' CancelButton.
  ''' </summary>
  Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
    Sviraj("IZLAZ")
    Me.Close()
  End Sub
  ''' <summary>
  ''' Every branch goes to the current date, whichever scale is active.
  ''' </summary>
  Private Sub btnToday_Click(sender As System.Object, e As System.EventArgs) Handles btnToday.Click

    Select Case rgTimeLine.EditValue
      Case 0
        SC.GoToDate(DateAndTime.Now)
      Case 1
        SC.GoToDate(DateAndTime.Now)
      Case 2
        SC.GoToDate(DateAndTime.Now)
      Case Else
        SC.GoToDate(DateAndTime.Now)
    End Select

  End Sub
  Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
    Printaj()
  End Sub
  ''' <summary>
  ''' Skipped during load, so the scale chosen in rgTimeLine is applied only once the user changes
  ''' it.
  ''' </summary>
  Private Sub rgTimeLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgTimeLine.SelectedIndexChanged
    If isLoading = True Then Exit Sub
    TimeLine()
  End Sub
  ''' <summary>
  ''' Reloads with the current filters and month window but, unlike the filter handlers, does not
  ''' recompute rows per page.
  ''' </summary>
  Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
    PopulateSC()
  End Sub
  ''' <summary>
  ''' The filter handlers share one shape: reload with the new filter, then recompute how many rows
  ''' fit.
  ''' </summary>
  Private Sub ceSaUnassigned_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceSaUnassigned.CheckedChanged
    If isLoading = True Then Exit Sub
    PopulateSC()
    VelicinaSlotova()
  End Sub
  Private Sub cboTipKat_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipKat.EditValueChanged
    If isLoading = True Then Exit Sub
    PopulateSC()
    VelicinaSlotova()
  End Sub
  Private Sub cboFirme_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFirme.EditValueChanged
    If isLoading = True Then Exit Sub
    PopulateSC()
    VelicinaSlotova()
  End Sub
  Private Sub cboGrupa_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGrupa.EditValueChanged
    If isLoading = True Then Exit Sub
    PopulateSC()
    VelicinaSlotova()
  End Sub
  ''' <summary>
  ''' Rows per page are (form height − 108) / 39, rounded by CInt. A 700-pixel form gives 592 / 39 =
  ''' 15.18, so 15 rows.
  ''' </summary>
  Private Sub VelicinaSlotova()
    SC.TimelineView.ResourcesPerPage = CInt((Me.Height - 108) / SizeKoef)

  End Sub

  ''' <summary>
  ''' Colours each appointment from its Boja custom field, read as a signed ARGB integer. "-65536"
  ''' gives FromArgb opaque red.
  ''' </summary>
  Private Sub SC_AppointmentViewInfoCustomizing(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs) Handles SC.AppointmentViewInfoCustomizing

    Dim MyBojaStr As String = ""

    MyBojaStr = NullToPrazno(e.ViewInfo.Appointment.CustomFields("Boja"))

    If MyBojaStr = "" Then
      MyBojaStr = "0"
    Else
      If IsNumeric(MyBojaStr) = False Then
        MyBojaStr = "0"
      End If
    End If

    ' Empty, non-numeric and "0" values all end as "0" and keep the default appearance.
    If MyBojaStr <> "0" Then e.ViewInfo.Appearance.BackColor = (Color.FromArgb(CInt(MyBojaStr)))

  End Sub


#End Region

#Region "DblClickOrRightClick"
  ''' <summary>
  ''' Which window a double click opens depends on the mode. With rooms shown and no appointment
  ''' selected, it opens the cleaning/maintenance window for the clicked resource. In unassigned
  ''' mode it opens ResourcesForm modally for yesterday through ten days ahead.
  ''' </summary>
  Private Sub SC_DoubleClick(sender As System.Object, e As System.EventArgs) Handles SC.DoubleClick


    If ceSaUnassigned.Checked = False Then
			If Not (SC.SelectedAppointments.Count > 0 And SC.SelectedAppointments IsNot Nothing) Then

				Try
					' A resource id that is not an integer throws here and is shown in the message
					' box below.
					Dim MySobaID As Int32 = CInt(SC.SelectedResource.Id)

					Try
						' Any open instance is closed first so it reopens for the new room. If
						' that close throws, the room id falls back to 0.
						CleaningMaintenenceForm.Close()
					Catch ex As Exception
						MySobaID = 0
					End Try

					CleaningMaintenenceForm.MySobaID = MySobaID
					CleaningMaintenenceForm.MyPosiljalac = "FrontDesk"
					CleaningMaintenenceForm.Owner = Me
					CleaningMaintenenceForm.Show()

				Catch ex As Exception
					MsgBox(ex.ToString)
				End Try
			End If

		Else
			' ShowDialog blocks until the window is dismissed, after which it is closed.
			fResources = New ResourcesForm
			fResources.myPosiljalac = "FrontDesk"
			fResources.MyOdDat = DateAdd(DateInterval.Day, -1, Now)
			fResources.MyDoDat = DateAdd(DateInterval.Day, 10, Now)
			fResources.isKol = False
			fResources.ShowDialog(Me)

			fResources.Close()
		End If
  End Sub
  ''' <summary>
  ''' Reshapes SC's context menus. On an empty cell, built-in items are removed and a new-stay item
  ''' is added. On an appointment, items depend on StatusStavkeID and mode. In room mode: status ≤2
  ''' gets room change; status 2 gets the guest checkout, the voucher print, and room/company/group
  ''' checkouts when those ids are present; folio, history and payer are always added. Unassigned
  ''' mode gets folio only.
  ''' </summary>
  Private Sub SC_PopupMenuShowing(sender As System.Object, e As DevExpress.XtraScheduler.PopupMenuShowingEventArgs) Handles SC.PopupMenuShowing

    Dim MyStatusStavkeID As Int32 = 0
    Dim MySobaID As String = ""
    Dim MyFirmaID As String = ""
    Dim MyGrupaID As String = ""
    Dim menuItem As DevExpress.Utils.Menu.DXMenuItem

    Dim myUnassignedTF As Boolean = ceSaUnassigned.Checked

    ' The default menu's new-appointment caption is replaced, and the added item opens a walk-in
    ' through OnNoviBoravak.
    If e.Menu.Id = SchedulerMenuItemId.DefaultMenu Then

      e.Menu.RemoveMenuItem(SchedulerMenuItemId.NewRecurringAppointment)
      e.Menu.RemoveMenuItem(SchedulerMenuItemId.NewRecurringEvent)
      e.Menu.RemoveMenuItem(SchedulerMenuItemId.NewAllDayEvent)
      e.Menu.RemoveMenuItem(SchedulerMenuItemId.GotoDate)
      e.Menu.RemoveMenuItem(SchedulerMenuItemId.GotoToday)
      e.Menu.RemoveMenuItem(SchedulerMenuItemId.TimeScaleEnable)
      e.Menu.RemoveMenuItem(SchedulerMenuItemId.TimeScaleVisible)
      e.Menu.RemoveMenuItem(SchedulerMenuItemId.SwitchViewMenu)
      e.Menu.GetMenuItemById(SchedulerMenuItemId.NewAppointment).Caption = LR(547, -1)

      ' Add menu item
      menuItem = New DevExpress.Utils.Menu.DXMenuItem(LR(1752, -1), New EventHandler(AddressOf OnNoviBoravak))
      menuItem.Image = imlSmall.Images.Item(1)
      CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)
    End If

		If e.Menu.Id = SchedulerMenuItemId.AppointmentMenu Then

			e.Menu.GetMenuItemById(SchedulerMenuItemId.OpenAppointment).Image = imlSmall.Images.Item(0)

			e.Menu.RemoveMenuItem(SchedulerMenuItemId.LabelSubMenu)
			e.Menu.RemoveMenuItem(SchedulerMenuItemId.StatusSubMenu)

			' Values are read from the first selected appointment. The handlers started from these
			' items read the same appointment again.
			MyStatusStavkeID = CInt(SC.SelectedAppointments.Item(0).CustomFields("StatusStavkeID"))

			MySobaID = SC.SelectedResource.Id.ToString
			MyFirmaID = SC.SelectedAppointments.Item(0).CustomFields("FirmaID").ToString
			MyGrupaID = SC.SelectedAppointments.Item(0).CustomFields("GrupaID").ToString

			' Status 0 or 1 and status 2 or higher give the open command different captions.
			If MyStatusStavkeID <= 1 Then
				e.Menu.GetMenuItemById(SchedulerMenuItemId.OpenAppointment).Caption = LR(1436, -1)
			Else
				e.Menu.GetMenuItemById(SchedulerMenuItemId.OpenAppointment).Caption = LR(1828, -1)
			End If

			If myUnassignedTF = True Then
				MySobaID = ""
			End If

			' A room-bound checkout needs a room id, so item 3 requires MySobaID to be non-empty.
			' In unassigned mode that id is blanked above.
			If myUnassignedTF = False Then

				'1
				If MyStatusStavkeID <= 2 Then
					menuItem = New DevExpress.Utils.Menu.DXMenuItem(LR(1667, -1), New EventHandler(AddressOf OnPromjenaSobeClick))
					menuItem.Image = imlSmall.Images.Item(1)
					CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)
				End If

				'2
				If MyStatusStavkeID = 2 Then
					menuItem = New DevExpress.Utils.Menu.DXMenuItem(LR(1253, -1) & " " & LR(203, -1), New EventHandler(AddressOf OnCheckoutGost))
					menuItem.BeginGroup = True
					menuItem.Image = imlSmall.Images.Item(5) 'blue
					CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)
				End If

				'3
				If MyStatusStavkeID = 2 And MySobaID <> "" Then
					menuItem = New DevExpress.Utils.Menu.DXMenuItem(LR(1253, -1) & " " & LR(197, -1), New EventHandler(AddressOf OnCheckoutSoba))
					menuItem.Image = imlSmall.Images.Item(6) 'green
					CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)
				End If

				'4
				If MyStatusStavkeID = 2 And MyFirmaID <> "" Then
					menuItem = New DevExpress.Utils.Menu.DXMenuItem(LR(1253, -1) & " " & "Firma", New EventHandler(AddressOf OnCheckoutFirma))
					menuItem.Image = imlSmall.Images.Item(7) 'red
					CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)
				End If

				'5
				If MyStatusStavkeID = 2 And MyGrupaID <> "" And MyGrupaID <> "0" Then
					menuItem = New DevExpress.Utils.Menu.DXMenuItem(LR(1253, -1) & " " & LR(341, -1), New EventHandler(AddressOf OnCheckoutGrupa))
					menuItem.Image = imlSmall.Images.Item(7) 'red
					CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)
				End If

				'6
				If MyStatusStavkeID = 2 Then
					menuItem = New DevExpress.Utils.Menu.DXMenuItem(LR(1175, -1), New EventHandler(AddressOf OnVauchersPrint))
					menuItem.BeginGroup = True
					menuItem.Image = imlSmall.Images.Item(2)
					CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)
				End If

				'7
				menuItem = New DevExpress.Utils.Menu.DXMenuItem("Foilo", New EventHandler(AddressOf OnFolio))
				menuItem.Image = imlSmall.Images.Item(3)
				CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)

				'8
				menuItem = New DevExpress.Utils.Menu.DXMenuItem(LR(1733, -1), New EventHandler(AddressOf OnHistory))
				menuItem.Image = imlSmall.Images.Item(4)
				CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)

				'9
				menuItem = New DevExpress.Utils.Menu.DXMenuItem(LR(3156, -1), New EventHandler(AddressOf OnSuplatilac))
				menuItem.Image = imlSmall.Images.Item(0)
				CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)


			Else
				'za unassigned sobe opcije su
				'a)folio-informacija
				menuItem = New DevExpress.Utils.Menu.DXMenuItem("Foilo", New EventHandler(AddressOf OnFolio))
				menuItem.Image = imlSmall.Images.Item(3)
				CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItem)
			End If


    End If
  End Sub

  ''' <summary>
  ''' Replaces SC's own edit form. An appointment without a StavkaID opens PosjeteSingleWin as a new
  ''' reservation for the clicked resource. One with a StavkaID opens that stay in view mode.
  ''' </summary>
  Private Sub SC_EditAppointmentFormShowing(sender As System.Object, e As DevExpress.XtraScheduler.AppointmentFormEventArgs) Handles SC.EditAppointmentFormShowing
    Dim th As Appointment = e.Appointment
    Dim MyStavkaID As String = CStr(e.Appointment.CustomFields("StavkaID"))
    Dim MyResourceId As String = CStr(e.Appointment.ResourceId)

    ' CStr of a missing field gives Nothing, and in VB an empty string also equals Nothing here,
    ' so both count as "new".
    If MyStavkaID = Nothing Then

      Dim frmAdd As PosjeteSingleWin = New PosjeteSingleWin
      frmAdd.MdiParent = Me.MdiParent
      frmAdd.MyVrstaPoziva = PosjetaVrstaPoziva.Rezervacija

      ' On day-based scales (0 and 1), the arrival is the cell start and both times are the
      ' hotel's gHotel_Start and gHotel_End. A cell from the 10th to the 12th has different dates,
      ' so departure is the 11th. A cell that starts and ends on the 10th gives departure on the
      ' 11th.
      If rgTimeLine.EditValue = 0 Or rgTimeLine.EditValue = 1 Then

        frmAdd.MyOdDat = e.Appointment.Start

        If FormatDateTime(e.Appointment.Start, DateFormat.ShortDate) = FormatDateTime(e.Appointment.End, DateFormat.ShortDate) Then
          frmAdd.MyDoDat = DateAdd(DateInterval.Day, 1, e.Appointment.End)
        Else
          frmAdd.MyDoDat = DateAdd(DateInterval.Day, -1, e.Appointment.End)
        End If
        frmAdd.MyOdTime = gHotel_Start
        frmAdd.MyDoTime = gHotel_End

        frmAdd.MyTip = CType(SC.Storage.Resources.GetResourceById(e.Appointment.ResourceId), Resource).CustomFields("TipID")
        frmAdd.MyKat = CType(SC.Storage.Resources.GetResourceById(e.Appointment.ResourceId), Resource).CustomFields("KatID")

        ' Type and category come from the resource's TipID and KatID custom fields. In unassigned
        ' mode the room id sent is 0 instead of the resource id.
        If ceSaUnassigned.Checked Then
          frmAdd.MySobaID = 0
        Else
          frmAdd.MySobaID = CType(e.Appointment.ResourceId, Int32)
        End If

        frmAdd.Show()

      Else
        ' On scale 2 the stay is one day, and the times are the cell's own clock times, such as
        ' 14:00 to 16:00.
        frmAdd.MyOdDat = e.Appointment.Start
        frmAdd.MyDoDat = e.Appointment.Start
        frmAdd.MyOdTime = FormatDateTime(e.Appointment.Start, DateFormat.ShortTime)
        frmAdd.MyDoTime = FormatDateTime(e.Appointment.End, DateFormat.ShortTime)

        frmAdd.MyTip = CType(SC.Storage.Resources.GetResourceById(e.Appointment.ResourceId), Resource).CustomFields("TipID")
        frmAdd.MyKat = CType(SC.Storage.Resources.GetResourceById(e.Appointment.ResourceId), Resource).CustomFields("KatID")

        If ceSaUnassigned.Checked Then
          frmAdd.MySobaID = 0
        Else
          frmAdd.MySobaID = CType(e.Appointment.ResourceId, Int32)
        End If

        frmAdd.Show()
      End If


    Else

      ' The stored StavkaID must be numeric, because CType turns it into the stay id shown in view
      ' mode.
      Dim frmAdd As PosjeteSingleWin = New PosjeteSingleWin
      frmAdd.MdiParent = Me.MdiParent
      frmAdd.MyVrstaPoziva = PosjetaVrstaPoziva.View
      frmAdd.MyID = CType(MyStavkaID, Int32)

      frmAdd.Show()

    End If

    ' Marks the event handled so SC does not also open its built-in appointment form.
    e.Handled = True

  End Sub

#End Region

#Region "DateFilter"
  ''' <summary>
  ''' Jumps to the date in cboDatum, which must convert with CDate.
  ''' </summary>
  Private Sub cmdDatum_Click(sender As System.Object, e As System.EventArgs) Handles cmdDatum.Click
    SC.GoToDate(CDate(cboDatum.EditValue))
  End Sub
  ''' <summary>
  ''' One handler for all twelve month buttons. The month comes from the sender's Text, so each
  ''' button's text must be its month number from 1 to 12.
  ''' </summary>
  Private Sub cmdOVI_Click(sender As System.Object, e As System.EventArgs) Handles cmd01.Click, cmd02.Click, _
                                                                                   cmd03.Click, cmd04.Click, _
                                                                                   cmd05.Click, cmd06.Click, _
                                                                                   cmd07.Click, cmd08.Click, _
                                                                                   cmd09.Click, cmd10.Click, _
                                                                                   cmd11.Click, cmd12.Click
    Dim godina As String = cboGodina.Text
    ' sender is Object, so .text is resolved at run time. "3" is padded to "03", giving day 01 of
    ' month 03 in the year shown by cboGodina.
    Dim mjesec As String = sender.text.ToString.PadLeft(2, "0")
    Dim dan As String = "01"

    Dim datum As Date = CDate(godina & "-" & mjesec & "-" & dan)
    SC.GoToDate(datum)
  End Sub
#End Region

#Region "SMENI"
  ''' <summary>
  ''' Opens a walk-in from the selected interval and resource. It uses the same date, time and room
  ''' rules as a new reservation in SC_EditAppointmentFormShowing.
  ''' </summary>
  Private Sub OnNoviBoravak(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim frmAdd As PosjeteSingleWin = New PosjeteSingleWin
    frmAdd.MdiParent = Me.MdiParent
    frmAdd.MyVrstaPoziva = PosjetaVrstaPoziva.WalkIn

    ' Same rule as for new reservations: on scales 0 and 1 the departure is one day after a
    ' same-day end, or one day before a later end.
    If rgTimeLine.EditValue = 0 Or rgTimeLine.EditValue = 1 Then

      frmAdd.MyOdDat = SC.SelectedInterval.Start

      If FormatDateTime(SC.SelectedInterval.Start, DateFormat.ShortDate) = FormatDateTime(SC.SelectedInterval.End, DateFormat.ShortDate) Then
        frmAdd.MyDoDat = DateAdd(DateInterval.Day, 1, SC.SelectedInterval.End)
      Else
        frmAdd.MyDoDat = DateAdd(DateInterval.Day, -1, SC.SelectedInterval.End)
      End If
      frmAdd.MyOdTime = gHotel_Start
      frmAdd.MyDoTime = gHotel_End

      frmAdd.MyTip = CType(SC.Storage.Resources.GetResourceById(SC.SelectedResource.Id), Resource).CustomFields("TipID")
      frmAdd.MyKat = CType(SC.Storage.Resources.GetResourceById(SC.SelectedResource.Id), Resource).CustomFields("KatID")

      If ceSaUnassigned.Checked Then
        frmAdd.MySobaID = 0
      Else
        frmAdd.MySobaID = SC.SelectedResource.Id
      End If

      frmAdd.Show()

    Else
      frmAdd.MyOdDat = SC.SelectedInterval.Start
      frmAdd.MyDoDat = SC.SelectedInterval.Start
      frmAdd.MyOdTime = FormatDateTime(SC.SelectedInterval.Start, DateFormat.ShortTime)
      frmAdd.MyDoTime = FormatDateTime(SC.SelectedInterval.End, DateFormat.ShortTime)

      frmAdd.MyTip = CType(SC.Storage.Resources.GetResourceById(SC.SelectedResource.Id), Resource).CustomFields("TipID")
      frmAdd.MyKat = CType(SC.Storage.Resources.GetResourceById(SC.SelectedResource.Id), Resource).CustomFields("KatID")

      If ceSaUnassigned.Checked Then
        frmAdd.MySobaID = 0
      Else
        frmAdd.MySobaID = SC.SelectedResource.Id
      End If

      frmAdd.Show()
    End If

  End Sub
  ''' <summary>
  ''' Opens the room-change dialog for the selected stay, with a null StavkaID read as 0. The
  ''' schedule is reloaded only when the dialog returns OK.
  ''' </summary>
  Private Sub OnPromjenaSobeClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim MyStavkaID As Int32 = Convert.ToInt32(NullToNula(SC.SelectedAppointments.Item(0).CustomFields("StavkaID")))

    Try
      ' Closes any open instance first, and errors from closing are ignored so the dialog can
      ' still be set up and shown.
      PromjenaSobeForm.Close()
    Catch ex As Exception
    End Try

    PromjenaSobeForm.Owner = Me
    PromjenaSobeForm.myPosiljalac = "FrontDesk_PromjenaSobe"
    PromjenaSobeForm.myPosiljalacID = MyStavkaID

    If PromjenaSobeForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
      PopulateSC()
    End If

  End Sub
  ''' <summary>
  ''' A stay id of 0 prints nothing. Otherwise the voucher report for that stay opens in a ribbon
  ''' preview.
  ''' </summary>
  Private Sub OnVauchersPrint(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim MyStavkaID As Int32 = Convert.ToInt32(NullToNula(SC.SelectedAppointments.Item(0).CustomFields("StavkaID")))

    If MyStavkaID = 0 Then Exit Sub

    Dim xr As XtraReport = New VauchersReport(MyStavkaID)

    ' The False argument is passed to ReportPrintTool with the report, and the preview window is
    ' then brought in front of this form.
    Dim pt As New ReportPrintTool(xr, False)
    pt.ShowRibbonPreview()
    pt.PreviewRibbonForm.BringToFront()

  End Sub 'OnVauchersPrint
  ''' <summary>
  ''' Asks the service for the stay's main partner. An empty partner opens nothing. Otherwise
  ''' FolioForm reopens for that partner with myVrsta 0.
  ''' </summary>
  Private Sub OnFolio(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim MyStavkaID As Int32 = Convert.ToInt32(NullToNula(SC.SelectedAppointments.Item(0).CustomFields("StavkaID")))
    Dim myPartner As String = ""

    Dim BL As New CloudHotel.CloudHotelClient
    BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    BL.ClientCredentials.UserName.Password = gAutoLoginPassword
    BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

    Try
      myPartner = BL.FrontDesk_GetPartnerMain(gFirmaGUID, MyStavkaID)
      BL.Close()

    Catch myEx As System.Net.WebException
      BL.Abort()
      GlobalServiceMessage("FrontDeskForm-OnFolio", myEx.ToString)
      Exit Sub
    Catch ex As Exception
      BL.Abort()
      WarningMessage("FrontDeskForm-OnFolio: " & ex.ToString)
      Exit Sub
    End Try

    If myPartner <> "" Then

      Try
        FolioForm.Close()
      Catch ex As Exception
      End Try

      FolioForm.Owner = Me
      FolioForm.myPartner = myPartner
      FolioForm.myVrsta = 0
      FolioForm.Show()
    End If

  End Sub
  ''' <summary>
  ''' Uses the same partner lookup as OnFolio, including its service message texts, then reopens
  ''' GuestHistoryForm for that partner.
  ''' </summary>
  Private Sub OnHistory(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim MyStavkaID As Int32 = Convert.ToInt32(NullToNula(SC.SelectedAppointments.Item(0).CustomFields("StavkaID")))
    Dim myPartner As String = ""

    Dim BL As New CloudHotel.CloudHotelClient
    BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    BL.ClientCredentials.UserName.Password = gAutoLoginPassword
    BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

    Try
      myPartner = BL.FrontDesk_GetPartnerMain(gFirmaGUID, MyStavkaID)
      BL.Close()

    Catch myEx As System.Net.WebException
      BL.Abort()
      GlobalServiceMessage("FrontDeskForm-OnFolio", myEx.ToString)
      Exit Sub
    Catch ex As Exception
      BL.Abort()
      WarningMessage("FrontDeskForm-OnFolio: " & ex.ToString)
      Exit Sub
    End Try

    If myPartner <> "" Then

      Try
        GuestHistoryForm.Close()
      Catch ex As Exception
      End Try

      GuestHistoryForm.Owner = Me
      GuestHistoryForm.myPartner = myPartner
      GuestHistoryForm.Show()
    End If

  End Sub
  ''' <summary>
  ''' Opens the selected stay in view mode with isCopy set, as a separate MDI child.
  ''' </summary>
  Private Sub OnSuplatilac(ByVal sender As Object, ByVal e As System.EventArgs)

    Dim MyStavkaID As Int32 = Convert.ToInt32(NullToNula(SC.SelectedAppointments.Item(0).CustomFields("StavkaID")))

    Dim fPosjete As PosjeteSingleWin
    fPosjete = New PosjeteSingleWin
    fPosjete.MdiParent = Me.MdiParent
    fPosjete.MyVrstaPoziva = PosjetaVrstaPoziva.View
    fPosjete.isCopy = True
    fPosjete.MyID = MyStavkaID

    fPosjete.Show()

  End Sub
  ''' <summary>
  ''' Checks out the selected stay as of gHotel_End. Status "2" and room mode are checked again
  ''' here, not only when the menu is built. The schedule reloads only after a successful call.
  ''' </summary>
  Private Sub OnCheckoutGost(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim MyStavkaID As Int32 = Convert.ToInt32(NullToNula(SC.SelectedAppointments.Item(0).CustomFields("StavkaID")))
    Dim MyStatusStavkeID As String = "0"

    MyStatusStavkeID = SC.SelectedAppointments.Item(0).CustomFields("StatusStavkeID").ToString

    If ceSaUnassigned.Checked = False And MyStatusStavkeID = "2" Then

			Dim BL As New CloudHotel.CloudHotelClient
      BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      BL.ClientCredentials.UserName.Password = gAutoLoginPassword
			BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

      Try
        BL.FrontDesk_CheckoutGost(gFirmaGUID, MyStavkaID, gHotel_End)
        BL.Close()

      Catch myEx As System.Net.WebException
        BL.Abort()
        GlobalServiceMessage("FrontDeskForm-OnCheckoutGost", myEx.ToString)
        Exit Sub
      Catch ex As Exception
        BL.Abort()
        WarningMessage("FrontDeskForm-OnCheckoutGost: " & ex.ToString)
        Exit Sub
      End Try

      PopulateSC()

    End If


  End Sub
	''' <summary>
	''' Checks out everything tied to the selected resource, sending the resource id as the room id
	''' with gHotel_End. CInt on the resource id runs before the mode and status checks.
	''' </summary>
	Private Sub OnCheckoutSoba(ByVal sender As Object, ByVal e As System.EventArgs)
		Dim MyStatusStavkeID As String = "0"
		Dim MySobaID As Int32 = 0

		Dim MyStavkaID As Int32 = Convert.ToInt32(NullToNula(SC.SelectedAppointments.Item(0).CustomFields("StavkaID")))

		MyStatusStavkeID = SC.SelectedAppointments.Item(0).CustomFields("StatusStavkeID").ToString
		MySobaID = CInt(SC.SelectedResource.Id)

		If ceSaUnassigned.Checked = False And MyStatusStavkeID = "2" Then

			Dim BL As New CloudHotel.CloudHotelClient
      BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      BL.ClientCredentials.UserName.Password = gAutoLoginPassword
      BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

			Try
				BL.FrontDesk_CheckoutSoba(gFirmaGUID, MySobaID, gHotel_End)
				BL.Close()

			Catch myEx As System.Net.WebException
				BL.Abort()
				GlobalServiceMessage("FrontDeskForm-OnCheckoutSoba", myEx.ToString)
				Exit Sub
			Catch ex As Exception
				BL.Abort()
				WarningMessage("FrontDeskForm-OnCheckoutSoba: " & ex.ToString)
				Exit Sub
			End Try

			PopulateSC()
		End If
	End Sub
	''' <summary>
	''' Checks out by company code with gHotel_End, for a status-2 stay in room mode, and reloads
	''' after a successful call.
	''' </summary>
	Private Sub OnCheckoutFirma(ByVal sender As Object, ByVal e As System.EventArgs)
		Dim MyStatusStavkeID As String = "0"
		Dim MyFirmaID As String = "0"

		Dim MyStavkaID As Int32 = Convert.ToInt32(NullToNula(SC.SelectedAppointments.Item(0).CustomFields("StavkaID")))

		MyStatusStavkeID = SC.SelectedAppointments.Item(0).CustomFields("StatusStavkeID").ToString

    Try
      ' NullToNesto gives "0" for a null FirmaID, and any error reading the field also gives "0".
      MyFirmaID = NullToNesto(SC.SelectedAppointments.Item(0).CustomFields("FirmaID"), "0")
    Catch ex As Exception
      MyFirmaID = "0"
    End Try


    ' The company checkout is sent only when FirmaID is not "0" (an empty company reads as "0"; the company is a partner
    ' code, kept as text, not made a number). The menu item itself appears when FirmaID is not "".
    If ceSaUnassigned.Checked = False And MyStatusStavkeID = "2" And MyFirmaID <> "0" Then

			Dim BL As New CloudHotel.CloudHotelClient
      BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      BL.ClientCredentials.UserName.Password = gAutoLoginPassword
			BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

			Try
				BL.FrontDesk_CheckoutFirma(gFirmaGUID, MyFirmaID, gHotel_End)
				BL.Close()

			Catch myEx As System.Net.WebException
				BL.Abort()
				GlobalServiceMessage("FrontDeskForm-OnCheckoutFirma", myEx.ToString)
				Exit Sub
			Catch ex As Exception
				BL.Abort()
				WarningMessage("FrontDeskForm-OnCheckoutFirma: " & ex.ToString)
				Exit Sub
			End Try

			PopulateSC()

		End If
	End Sub
  ''' <summary>
  ''' Checks out a whole group with gHotel_End. A null GrupaID becomes 0 through NullToNula and is
  ''' compared as text, so GrupaID 12 becomes "12" and is sent as CInt 12.
  ''' </summary>
  Private Sub OnCheckoutGrupa(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim MyStatusStavkeID As String = "0"
    Dim MyGrupaID As String = "0"

    Dim MyStavkaID As Int32 = Convert.ToInt32(NullToNula(SC.SelectedAppointments.Item(0).CustomFields("StavkaID")))

    MyStatusStavkeID = SC.SelectedAppointments.Item(0).CustomFields("StatusStavkeID").ToString

    Try
      MyGrupaID = NullToNula(SC.SelectedAppointments.Item(0).CustomFields("GrupaID"))
    Catch ex As Exception
      MyGrupaID = "0"
    End Try


    ' The same three conditions guard the other checkouts. Here a group of "0" sends nothing.
    If ceSaUnassigned.Checked = False And MyStatusStavkeID = "2" And MyGrupaID <> "0" Then

      Dim BL As New CloudHotel.CloudHotelClient
      BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      BL.ClientCredentials.UserName.Password = gAutoLoginPassword
      BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

      Try
        BL.FrontDesk_CheckoutGrupa(gFirmaGUID, CInt(MyGrupaID), gHotel_End)
        BL.Close()

      Catch myEx As System.Net.WebException
        BL.Abort()
        GlobalServiceMessage("FrontDeskForm-OnCheckoutGrupa", myEx.ToString)
        Exit Sub
      Catch ex As Exception
        BL.Abort()
        WarningMessage("FrontDeskForm-OnCheckoutGrupa: " & ex.ToString)
        Exit Sub
      End Try

      PopulateSC()

    End If

  End Sub
#End Region

#Region "Printing Function"
  ''' <summary>
  ''' Fetches the daily report text for the current moment from the service and hands it to
  ''' MyNotePad.
  ''' </summary>
  Private Sub Printaj()
    Dim DnevniIzvjestaj As String = ""
    Dim MyError As String = ""

		Dim BL As New CloudHotel.CloudHotelClient
    BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    BL.ClientCredentials.UserName.Password = gAutoLoginPassword
		BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

    Try
			DnevniIzvjestaj = BL.FrontDesk_DnevniIzvjestaj(gFirmaGUID, gHotel_ObjekatID, Now, MyError)
			BL.Close()

			' A non-empty MyError is shown, and no report text is passed on.
			If MyError <> "" Then
				WarningMessage(MyError)
				Exit Sub
			End If

		Catch myEx As System.Net.WebException
			BL.Abort()
			GlobalServiceMessage("FrontDeskForm-PopulateSC", myEx.ToString)
			Exit Sub
		Catch ex As Exception
			BL.Abort()
			WarningMessage("FrontDeskForm-PopulateSC: " & ex.ToString)
			Exit Sub
		End Try

		MyNotePad(DnevniIzvjestaj)

	End Sub
#End Region

End Class
