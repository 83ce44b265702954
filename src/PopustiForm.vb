' A form that lists discounts fetched from a remote service for a date range, and lets the user
' refresh, export the grid to CSV, print it, and save or remove window placement. The constructor
' restores size and location from per-user settings keyed by user ID, form name and setting name
' joined with "|". Load then sets captions, fills the options lookup and defaults the dates while
' myLoading keeps the lookup handler idle. Refresh sends the firm GUID, myVS and both dates to the
' service and binds a copy of the first returned table.
Option Explicit On

Imports System.IO
Imports System.IO.Directory
Imports DevExpress.Utils

Public Class PopustiForm

  ''' <summary>
  ''' Passed unchanged as the second service argument; the form keeps it at 0 unless another caller
  ''' in the assembly sets it.
  ''' </summary>
  Friend myVS As Short = 0
  ''' <summary>
  ''' Stays True until Load finishes, so value changes made while the form is being filled do not
  ''' trigger save or delete.
  ''' </summary>
  Private myLoading As Boolean = True
  ''' <summary>
  ''' Checked and deleted only by the delete option.
  ''' </summary>
  Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_PopustiForm.xml"

  Private Sub PopustiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    myLoading = True
    Resursi()
    PopulateComboOpcije()

    ' Default range runs from January 1 of the current year to today, so in any year Y it starts
    ' at Y-01-01.
    deOdDatuma.EditValue = FMDT(CDate(Year(Date.Now) & "-01-01"), DateFormat.ShortDate)
    deDodatuma.EditValue = FMDT(Date.Now, DateFormat.ShortDate)
    myLoading = False
  End Sub

  ''' <summary>
  ''' Settings are applied here, before Load, so the restored StartPosition and size take effect
  ''' when the form first appears.
  ''' </summary>
  Public Sub New()
    ' This call is required by the designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    LoadUserSettings()
  End Sub

  Private Sub Resursi()
    Me.Text = LR(3187, -1)
    btnExportCSV.Text = "Export CSV"
    btnPrint.Text = LR(160, 0)
    btnIzlaz.Text = LR(56, 1)

    colSklad.Caption = LR(1040, -1)
    colDOK.Caption = LR(1522, -1)
    colDatDok.Caption = LR(261, -1)
    colSifra.Caption = LR(181, -1)
    colNaziv.Caption = LR(1118, -1)
    colMPV.Caption = "MPV"
    colPopT_KM.Caption = LR(1077, -1) & " KM"
    colPopT_POS.Caption = LR(1077, -1) & " %"
    colPopRacunica.Caption = LR(1077, -1)
    colPopOpis.Caption = LR(337, -1)
    colKorisnik.Caption = LR(359, -1)
    colDatum_Vrijeme.Caption = LR(543, -1)
    colRMS_IZLAZ.Caption = LR(929, -1)

  End Sub
  ''' <summary>
  ''' Builds a two-row lookup in code, where ID 0 saves the settings and ID 1 deletes them.
  ''' </summary>
  Private Sub PopulateComboOpcije()
    Dim opcije As New DataTable("Opcije")
    opcije.Columns.Add("ID", Type.GetType("System.Int16"))
    opcije.Columns.Add("Naziv", Type.GetType("System.String"))

    Dim red As DataRow
    red = opcije.NewRow
    red("ID") = 0
    red("Naziv") = LR(61, -1)
    opcije.Rows.Add(red)

    red = opcije.NewRow
    red("ID") = 1
    red("Naziv") = LR(62, -1)
    opcije.Rows.Add(red)
    With cboOpcije.Properties
      .DataSource = opcije
      .DisplayMember = "Naziv"
      .ValueMember = "ID"

      Dim kolona As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
      cboOpcije.Properties.Columns.Add(kolona)

    End With

  End Sub
  Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
    If myLoading = True Then Exit Sub

    Dim stavka = cboOpcije.EditValue
    If stavka IsNot Nothing Then
      Select Case stavka.ToString
        Case "0"
          Me.SaveUserSettings()
        Case "1"
          Me.DeleteUserSettings()
      End Select
      ' Resetting the value lets the same option be chosen again; the handler fires once more with
      ' Nothing, which the null check skips.
      cboOpcije.EditValue = Nothing
    End If

  End Sub
  Private Sub LoadUserSettings()
    ' Settings are applied in order: start position, then size, then location. A missing key or a
    ' bad conversion jumps to the empty Catch, so the ones already applied are kept and the rest
    ' stay at their designer defaults.
    Try
      Me.StartPosition = CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1, FormStartPosition)
      Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2))
      Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))
    Catch
    End Try
  End Sub

  Private Sub SaveUserSettings()
    Dim us As New classUserSettings(GetUser.UserID, Me.Name.ToString)

    us.SettingName = "Size"
    us.Value1 = Me.ClientSize.Width
    us.Value2 = Me.ClientSize.Height
    GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

    us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
    us.SettingName = "Location"
    us.Value1 = Me.Location.X
    us.Value2 = Me.Location.Y
    GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

    us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
    us.SettingName = "StartUp"
    ' A value of 0 casts to FormStartPosition.Manual, so the saved Location is honoured the next
    ' time the form opens.
    us.Value1 = 0
    us.Value2 = 0
    GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

  End Sub

  Private Sub DeleteUserSettings()
    If System.IO.File.Exists(putDoXML) Then
      System.IO.File.Delete(putDoXML)
      ' The form closes only when the file existed and was deleted.
      Me.Close()
    End If
  End Sub

  Private Sub PopulateGrid()

    Dim prms As New CloudRMServisi4.CloudRMServisi4Client
    prms.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    prms.ClientCredentials.UserName.Password = gAutoLoginPassword
    prms.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

    Dim Err_Desc As String = ""
    Dim ds As New DataSet("Grid")
    Try

      ds = prms.Popust_PopulateGrid(gFirmaGUID, Me.myVS, CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), Err_Desc)

      prms.Close()

      ' A non-empty Err_Desc counts as failure, so the user is warned and the grid keeps its
      ' previous data.
      If Err_Desc <> "" Then
        WarningMessage(Err_Desc)
        Exit Sub
      End If

    Catch ex As Exception
      ' A faulted WCF channel cannot be closed gracefully, so it is aborted instead.
      prms.Abort()
      WarningMessage(ex.Message)
      Exit Sub
    End Try

    ' Binding a copy lets the received data set be disposed right away.
    GControl.DataSource = ds.Tables(0).Copy
    ds.Dispose()

  End Sub

  Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
    PopulateGrid()
  End Sub

  Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
    Sviraj("IZLAZ")
    Me.Close()
  End Sub

  Private Sub btnExportCSV_Click(sender As Object, e As EventArgs) Handles btnExportCSV.Click
    Me.ExportCSV()
  End Sub

  Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
    Printaj()
  End Sub

  Private Sub ExportCSV()
    ' Exports the visible grid view with ";" as the field separator.
    Export_GV_CSV(GView, "Popusti", ";", True)
  End Sub

  Private Sub Printaj()
    Dim text1 As String = "lorneTra EDI - " & GetFirma.FirmaIme
    Dim text2 As String = Me.Text
    Dim text3 As String = ""
    Dim autor As String = My.Application.Info.Copyright
    Dim footerLijevo As String = "[Page # of Pages #]"
    ' Shows the first name and surname initial, for example "Ana K. ". The current date and time
    ' are added only when the firm enables dates on documents.
    Dim footerDesno As String = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) & ". "

    If GetFirma.DatumNaDokumentima = True Then
      footerDesno = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) & ". " & Date.Now

    Else
      footerDesno = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) & ". "

    End If

    Dim header As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
    ' Clearing first keeps repeated prints from piling up entries; each three-string array fills
    ' the left, centre and right slots.
    header.Header.Content.Clear()
    header.Footer.Content.Clear()
    header.Header.Content.AddRange(New String() {text1, text2, text3})
    header.Footer.Content.AddRange(New String() {autor, footerLijevo, footerDesno})

    PrintableComponentLink1.CreateDocument()
    PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

  End Sub
End Class
