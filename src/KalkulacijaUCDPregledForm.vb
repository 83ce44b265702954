' A DevExpress form that shows one of three grids fetched from the CloudRMServisi2 web service for
' one header record: an analytic or a synthetic breakdown by customs tariff, or an additional
' discharge list. The constructor receives the view number and restores that view's saved layout;
' Load then fills the grid, and the Analitika and Sintetika buttons switch views by restoring the
' layout before fetching data. The options combo saves or deletes the per-view layout XML in My
' Documents, along with window size and position in the user settings. Printing puts company,
' title, transport and UCD data in the page header.
Imports System.IO
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Columns

Public Class KalkulacijaUCDPregledForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set by the caller before the form is shown; this is the only value sent to the service to
    ''' choose the data.
    ''' </summary>
    Friend myZagID As Integer
    ''' <summary>
    ''' These three are used only to build the third header line when printing.
    ''' </summary>
    Friend myBrojTransporta As String
    Friend myUCD As String
    Friend myDatumUvoza As Date

    ''' <summary>
    ''' Each view has its own layout file, so changing columns in one view does not affect the
    ''' others.
    ''' </summary>
    Private putDoXMLAnal As String = ""
    Private putDoXMLSint As String = ""
    Private putXMLDodatniRazduzniList As String = ""

    ''' <summary>
    ''' Any value of 2 or more is treated as the additional discharge list view throughout the form.
    ''' </summary>
    Private trenutniPrikaz As Short = 0  '0 - Analitika, 1 - Sintetika, 2 - Dodatni razdužni list
    ''' <summary>
    ''' While True, option changes in the combo are ignored.
    ''' </summary>
    Private isLoading As Boolean = False

    Sub New(ByVal _trenutniPrikaz As Short)
        InitializeComponent()

        putDoXMLAnal = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_KalkUCDAnalitika.xml"
        putDoXMLSint = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_KalkUCDSintetika.xml"
        putXMLDodatniRazduzniList = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_KalkURazduzniDOD.xml"
        trenutniPrikaz = _trenutniPrikaz

        ' Runs before Load, so the saved layout is applied before PopulateGrid binds the data.
        LoadUserSettings()
    End Sub

    Private Sub KalkulacijaUCDPregledForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)

        Call PopulateComboOpcije()

        ' In view 2 the Analitika button is relabelled and only reloads the layout, and the
        ' Sintetika button is hidden.
        If trenutniPrikaz < 2 Then
            Me.Text = "Stanje po Carinskim Tarifama"
            btnAnalitika.Text = LR(615, 0)
            btnSintetika.Text = LR(614, 0)

            isLoading = True
            Call PopulateGrid(trenutniPrikaz)
        Else
            Me.Text = "Razdužni list - dodatni"
            btnAnalitika.Text = "Učitaj izgled"
            btnSintetika.Visible = False

            Call PopulateGrid(2)
        End If
        isLoading = False

    End Sub

    Private Sub PopulateGrid(ByVal iNacin As Short)
        ' A new client is created on every call and closed or aborted before returning, so no
        ' connection outlives one fetch.
        Dim LWSClient As New CloudRMServisi2.CloudRMServisi2Client
        Dim successLWS As Boolean = False

        Dim GridDS As New DataSet("GRID")

        LWSClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        LWSClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        LWSClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))


        Dim sGreska As String = ""
        Try
            ' For 0 and 1 the mode is passed on to the service; only the discharge list call can
            ' return a message in sGreska.
            If iNacin < 2 Then
                GridDS = LWSClient.UCD_GridPoCarinskimTarifama(gFirmaGUID, myZagID, iNacin)
            Else
                GridDS = LWSClient.Report_UCD_RazduzniListDodatni(gFirmaGUID, myZagID, sGreska)
            End If

            ' Close is reached only when the call succeeded; otherwise Finally aborts the channel.
            LWSClient.Close()
            successLWS = True

            If Not String.IsNullOrEmpty(sGreska) Then
                WarningMessage(sGreska)
            End If

        Catch ex As Exception
            GlobalServiceMessage(Me.Name + System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        Finally
            If Not (successLWS) Then
                LWSClient.Abort()
            End If
        End Try

        ' After a failed call GridDS is still the empty DataSet made above, so the grid is cleared
        ' rather than left with old rows. Only the first table returned is shown.
        If GridDS.Tables.Count > 0 Then
            GCC.DataSource = GridDS.Tables(0)
        Else
            GCC.DataSource = Nothing
        End If

    End Sub

    Private Sub btnAnalitika_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalitika.Click
        ' In the discharge list view this button is labelled as loading the layout, so it
        ' reapplies the saved layout without fetching again.
        If trenutniPrikaz >= 2 Then
            Call LoadUserSettings()
            Exit Sub
        End If

        ' The view is set before LoadUserSettings, because that method picks its layout file from
        ' trenutniPrikaz.
        trenutniPrikaz = 0
        Call LoadUserSettings()
        Call PopulateGrid(0)
    End Sub
    Private Sub btnSintetika_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSintetika.Click
        trenutniPrikaz = 1
        Call LoadUserSettings()
        Call PopulateGrid(1)
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        If trenutniPrikaz < 2 Then
            Dim HeaderLine1 As String = GetFirma.FirmaIme
            Dim HeaderLine2 As String = "Stanje po Carinskim Tarifama"
            ' The import date is joined into the string through VB's implicit Date to String
            ' conversion, so its format follows the current culture.
            Dim HeaderLine3 As String = myBrojTransporta + "  (" + myDatumUvoza + ")" + "   UCD:" + myUCD
            Dim FooterLine1 As String = My.Application.Info.Copyright
            ' DevExpress replaces this placeholder with the current page number and the page
            ' count.
            Dim FooterLine2 As String = "[Page # of Pages #]"
            Dim FooterLine3 As String = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
            ' The current date and time are added after the user's initials only when the company
            ' setting DatumNaDokumentima is on.
            If GetFirma.DatumNaDokumentima Then
                FooterLine3 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now()
            Else
                FooterLine3 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
            End If

            Dim pageit As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
            pageit.Header.Content.Clear()
            pageit.Footer.Content.Clear()

            ' The three strings go into the left, centre and right parts of the page header.
            pageit.Header.Content.AddRange(New String() {HeaderLine1, HeaderLine2, HeaderLine3})
            pageit.Footer.Content.AddRange(New String() {FooterLine1, FooterLine2, FooterLine3})

            Me.PrintableComponentLink1.CreateDocument()
            Me.PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
        Else
            Dim HeaderLine1 As String = GetFirma.FirmaIme
            Dim HeaderLine2 As String = "Dodatak uz Razdužni list"
            Dim HeaderLine3 As String = myBrojTransporta + "  (" + myDatumUvoza + ")" + "   UCD:" + myUCD
            Dim FooterLine1 As String = My.Application.Info.Copyright
            Dim FooterLine2 As String = "[Page # of Pages #]"
            Dim FooterLine3 As String = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
            If GetFirma.DatumNaDokumentima Then
                FooterLine3 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now()
            Else
                FooterLine3 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
            End If

            Dim pageit As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
            pageit.Header.Content.Clear()
            pageit.Footer.Content.Clear()

            pageit.Header.Content.AddRange(New String() {HeaderLine1, HeaderLine2, HeaderLine3})
            pageit.Footer.Content.AddRange(New String() {FooterLine1, FooterLine2, FooterLine3})

            Me.PrintableComponentLink1.CreateDocument()
            Me.PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
        End If

    End Sub

    ''' <summary>
    ''' Layout files are read only if they exist, so the first use of a view keeps the grid's
    ''' designed layout.
    ''' </summary>
    Private Sub LoadUserSettings()
        If trenutniPrikaz = 0 Then
            'Analitika
            If File.Exists(putDoXMLAnal) Then
                ' Forces the grid to create its view before the layout is restored onto it.
                GCC.ForceInitialize()
                GView.RestoreLayoutFromXml(putDoXMLAnal)
            End If
        ElseIf trenutniPrikaz = 1 Then
            'Sintetika
            If File.Exists(putDoXMLSint) Then
                GCC.ForceInitialize()
                GView.RestoreLayoutFromXml(putDoXMLSint)
            End If
        Else
            ' Dodatni razdužni list
            If File.Exists(putXMLDodatniRazduzniList) Then
                GCC.ForceInitialize()
                GView.RestoreLayoutFromXml(putXMLDodatniRazduzniList)
            End If
        End If

        Try
            ' Setting keys take the form UserID|FormName|Setting, for example
            ' 5|KalkulacijaUCDPregledForm|Size. If any setting is missing or cannot be converted,
            ' the empty Catch skips every assignment after it, so a missing Size also leaves
            ' Location unchanged.
            Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|StartUp").Value1)

            Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value1), _
                                                    CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value2))

            Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value1), _
                                                   CInt(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value2))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the layout only for the current view, then saves window size, location and StartUp for
    ''' the form as a whole, shared by all views.
    ''' </summary>
    Private Sub SaveUserSettings()
        If trenutniPrikaz = 0 Then
            'Analitika
            GView.SaveLayoutToXml(putDoXMLAnal)
        ElseIf trenutniPrikaz = 1 Then
            'Sintetika
            GView.SaveLayoutToXml(putDoXMLSint)
        Else
            ' Dodatni razdužni list
            GView.SaveLayoutToXml(putXMLDodatniRazduzniList)
        End If

        Dim component = New classUserSettings(GetUser.UserID, Me.Name.ToString)

        component.SettingName = "Size"
        component.Value1 = Me.ClientSize.Width
        component.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(component, GetUser.UserID + "|" + Me.Name.ToString + "|Size")

        component = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        component.SettingName = "Location"
        component.Value1 = Me.Location.X
        component.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(component, GetUser.UserID + "|" + Me.Name.ToString + "|Location")

        component = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        component.SettingName = "StartUp"
        ' A StartUp value of 0 becomes FormStartPosition.Manual when loaded, so the saved Location
        ' is used on the next open.
        component.Value1 = 0
        component.Value2 = 0
        GetUser.UserSettings.Save(component, GetUser.UserID + "|" + Me.Name.ToString + "|StartUp")
    End Sub

    ''' <summary>
    ''' In views 0 and 1 both tariff layout files are removed; in view 2 only its own file is. Size
    ''' and location settings are kept. Errors are swallowed, and the form closes so the default
    ''' layout shows the next time it opens.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If trenutniPrikaz < 2 Then
            Try
                If File.Exists(putDoXMLAnal) Then
                    File.Delete(putDoXMLAnal)
                End If

                If File.Exists(putDoXMLSint) Then
                    File.Delete(putDoXMLSint)
                End If


            Catch
            End Try
        Else
            Try
                If File.Exists(putXMLDodatniRazduzniList) Then
                    File.Delete(putXMLDodatniRazduzniList)
                End If

            Catch
            End Try
        End If
        Me.Close()
    End Sub

    Private Sub PopulateComboOpcije()
        'Popunjavam combo:
        Dim GroupTable As New DataTable("Opcije")
        ' The handler below compares EditValue as text, so the IDs 0, 1 and 2 must match its Case
        ' strings.
        GroupTable.Columns.Add("ID", Type.GetType("System.Int16"))
        GroupTable.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim GroupRow As DataRow
        'ELEMENTI
        GroupRow = GroupTable.NewRow
        GroupRow("ID") = 0
        GroupRow("Naziv") = LR(61, -1)
        GroupTable.Rows.Add(GroupRow)

        GroupRow = GroupTable.NewRow
        GroupRow("ID") = 1
        GroupRow("Naziv") = LR(62, -1)
        GroupTable.Rows.Add(GroupRow)

        GroupRow = GroupTable.NewRow
        GroupRow("ID") = 2
        GroupRow("Naziv") = LR(138, -1)
        GroupTable.Rows.Add(GroupRow)

        cboOpcije.Properties.DataSource = GroupTable
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim MyColumns As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        MyColumns = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(MyColumns)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        ' Despite the name, this holds whichever option was chosen, not only a delete.
        Dim mItemToDelete = cboOpcije.EditValue

        If mItemToDelete Is Nothing Then Exit Sub

        Select Case mItemToDelete.ToString
            Case "0" 'Snimi izgled
                Call SaveUserSettings()
            Case "1" 'Vrati default izgled
                Call DeleteUserSettings()
            Case "2" 'Prilagodi kolone
                ' Opens the column chooser at the grid's right edge in screen coordinates, 300
                ' pixels below the grid's top. For example, a form at Left 100 with a grid 800
                ' wide gives X = 900.
                GView.ColumnsCustomization(New Point(GCC.Width + Me.Left, Me.Top + GCC.Top + 300))
        End Select

        ' Clearing the selection lets the same option be picked again. The change this causes
        ' re-enters the handler and exits at the Nothing check.
        cboOpcije.EditValue = Nothing
    End Sub
End Class
