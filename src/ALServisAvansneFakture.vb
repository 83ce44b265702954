' Lists partner balances for advance invoices from the CloudAlati web service as of a chosen date,
' and creates invoices for the partners selected in the grid. On load, captions are set, the grid
' is filled and the layout-options combo is built, with isLoading silencing the combo's change
' handler meanwhile. The grid layout and the form's size and position are restored in the
' constructor and saved or removed through the options combo. Creating invoices sends the chosen
' partners' P_PLUKASE values to the service, then closes this form and opens a fresh wholesale
' invoice list.
Imports DevExpress.XtraEditors.Controls
Imports System.Text

Partial Public Class ALServisAvansneFakture
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' When False, the create button does nothing.
    ''' </summary>
    Friend myFaktureUsluga As Boolean = True
    ''' <summary>
    ''' Stays True until Load finishes, so filling the combo there does not run its save or delete
    ''' actions.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Per-Windows-user file holding the grid layout; whether it exists decides if the layout is
    ''' restored or deleted.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_ALServisAvansneFakture_GV.xml"

    Private Sub ALServisAvansneFakture_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateDG()
        PopulateComboOpcije()
        isLoading = False
    End Sub

    Public Sub New()
        InitializeComponent()
        LoadUserSettings()
    End Sub

    Private Sub Resursi()
        Text = LR(214, -1) & " - " & LR(2545, -1)
        btnIzlaz.Text = LR(56, -1)
        btnKreiraj.Text = LR(508, -1) & " >"
        colP_SIFRA.Caption = LR(181, -1)
        colP_NAZIV.Caption = LR(336, -1)
        colP_OBRJED.Caption = LR(932, -1)
        colSaldo.Caption = LR(485, -1)
        lblDatum.Text = LR(104, -1) & ":"
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        cbisFibula.Text = "Turistička"

        ' Only for these two firm GUIDs does the checkbox start checked; its state goes to the
        ' service as the last argument of the create call.
        If gFirmaGUID = "b949efec6e8b431198d76b99c479aba6" Or gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then
            cbisFibula.Checked = True
        End If
    End Sub

    Private Sub cmdDatum_Click(sender As Object, e As EventArgs) Handles cmdDatum.Click
        PopulateDG()
    End Sub

    Private Sub PopulateDG()
        Dim lDT As New DataTable
        Dim j As Integer
        Dim _Partner As classPartneri
        Dim DS As New DataSet("Grid")

        Dim ws As New CloudAlati.CloudAlatiClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try
            DS = ws.Servis_Avansne_Fakture_PopulateDG(gFirmaGUID, CDate(deDatum.EditValue))
            ws.Close()

            ' The copy gets an extra TIP column, which is filled for every row below.
            lDT = DS.Tables(0).Copy
            lDT.Columns.Add("TIP", GetType(String))

            For j = 0 To lDT.Rows.Count - 1
                _Partner = New classPartneri(CStr(lDT.Rows(j)("P_SIFRA")))
                If _Partner IsNot Nothing Then
                    ' A partner whose TIP is "254" is marked "P"; every other partner is marked
                    ' "F".
                    If _Partner.TIP = "254" Then
                        lDT.Rows(j)("TIP") = "P"
                    Else
                        lDT.Rows(j)("TIP") = "F"
                    End If
                Else
                    lDT.Rows(j)("TIP") = ""
                End If
            Next

            GControl.DataSource = lDT.Copy()
            lDT.Dispose()
            DS.Dispose()
        Catch ex As Exception
            ' Abort instead of Close, because closing a faulted channel would throw again; the
            ' grid then keeps its old data.
            ws.Abort()
            WarningMessage(ex.Message)
        End Try
    End Sub

    Private Sub PopulateComboOpcije()
        Dim _DT As New DataTable("Opcije")
        _DT.Columns.Add("ID", Type.GetType("System.Int16"))
        _DT.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim _DR As DataRow

        _DR = _DT.NewRow()
        _DR("ID") = 0
        _DR("Naziv") = LR(61, -1)
        _DT.Rows.Add(_DR)
        _DR = _DT.NewRow()

        _DR("ID") = 1
        _DR("Naziv") = LR(62, -1)
        _DT.Rows.Add(_DR)

        cboOpcije.Properties.DataSource = _DT
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim _Col As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(_Col)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        ' Setting EditValue back to Nothing below raises this event again; that second call does
        ' nothing because the value is Nothing.
        If isLoading Then Return


        Dim _Vrijednost As Object = cboOpcije.EditValue

        If _Vrijednost IsNot Nothing Then

            ' ID 0 saves the layout and window settings, and ID 1 deletes the layout file and
            ' closes the form.
            Select Case _Vrijednost.ToString
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
            End Select

            cboOpcije.EditValue = Nothing
        End If
    End Sub

    Private Sub LoadUserSettings()
        If Not System.IO.File.Exists(putDoXML) Then Return

        ' Forces the grid to build its view so that RestoreLayoutFromXml has columns to apply to.
        GControl.ForceInitialize()
        GView.RestoreLayoutFromXml(putDoXML)

        ' The settings use keys of the form "UserID|FormName|Setting"; if any key is missing the
        ' exception is swallowed, leaving the designer's size and position in place.
        Try
            'position
            Me.StartPosition = CType(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1), FormStartPosition)
            Me.ClientSize = New Size(CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, Integer), CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2, Integer))
            Me.Location = New Point(CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, Integer), CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2, Integer))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)

        Dim _Settings As New classUserSettings(GetUser.UserID, Me.Name.ToString)

        _Settings.SettingName = "Size"
        _Settings.Value1 = CStr(Me.ClientSize.Width)
        _Settings.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(_Settings, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        _Settings = New classUserSettings(GetUser.UserID, Me.Name.ToString)

        _Settings.SettingName = "Location"
        _Settings.Value1 = CStr(Me.Location.X)
        _Settings.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(_Settings, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        _Settings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _Settings.SettingName = "StartUp"
        ' A StartUp value of 0 is FormStartPosition.Manual, so on the next load the saved Location
        ' is applied rather than overridden.
        _Settings.Value1 = CStr(0)
        _Settings.Value2 = CStr(0)
        GetUser.UserSettings.Save(_Settings, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        ' Without a saved layout the form stays open; otherwise it closes after the file is
        ' deleted.
        If Not System.IO.File.Exists(putDoXML) Then Return
        System.IO.File.Delete(putDoXML)
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        If myFaktureUsluga Then
            Kreiraj_FU()
        End If
    End Sub

    Private Sub Kreiraj_FU()
        Dim _DR As DataRow
        Dim _Redovi() As Integer
        Dim sPlu As New StringBuilder
        Dim temp As String = ""
        Dim red As Integer = 0
        Dim n As Integer

        _Redovi = GView.GetSelectedRows

        For n = 0 To _Redovi.Length - 1
            red = _Redovi(n)
            ' Group rows in a grouped grid have no data row, so they are skipped.
            If GView.IsGroupRow(red) Then Continue For
            _DR = GView.GetDataRow(GView.GetSelectedRows(n))

            ' Builds a comma-separated list; for example, selected rows with P_PLUKASE 12 and 40
            ' give "12,40".
            If sPlu.Length = 0 Then
                sPlu.Append(_DR("P_PLUKASE"))
            Else
                sPlu.Append("," & _DR("P_PLUKASE"))
            End If
        Next

        temp = sPlu.ToString
        sPlu.Clear()

        ' An empty string means no data rows were selected, so the service is not called.
        If temp = "" Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim ws As New CloudAlati.CloudAlatiClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim greska As String = ""
        Dim NP_ID As Integer = classNaciniPlacanja.VratiDefaultNacinPlacanjaID(VrsteSkladista.VeleprodajnoSkladiste)

        Try
            ' The service returns a non-empty message on a business error, and in that case the
            ' form stays open with its selection.
            greska = ws.Servis_Avansne_Fakture_Kreiraj_FU(gFirmaGUID, CDate(deDatum.EditValue), temp, CShort(NP_ID), cbisFibula.Checked)
            ws.Close()

            If greska <> "" Then
                WarningMessage(greska)
                Exit Sub
            End If
        Catch ex As Exception
            ws.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        Me.Close()

        Try
            ' Failures here are ignored.
            For Each _F As FUFaktureForm In Application.OpenForms.OfType(Of FUFaktureForm)().Where(Function(x) x.VrstaDokumenta = VrsteDokumenata.VeleprodajneFakture).ToList()
                _F.Close()
            Next
        Catch
        End Try

        ' A new wholesale invoice list is opened as an MDI child of the main form after the old
        ' ones are closed, so it shows the invoices just created.
        Dim _FUF As New FUFaktureForm With {.MdiParent = fmain, .VrstaDokumenta = VrsteDokumenata.VeleprodajneFakture}
        _FUF.Show()
    End Sub
End Class
