' Lets the user pick rows from a grid of service helper documents and hand them to
' classRMZag.PomDok_Servis, which applies them either to the daily document focused in GVDnevni or
' to new documents. The caller fills the Friend fields before showing the form. Load then sets
' captions, binds both grids and fills the options combo while isLoading blocks the change
' handlers. The two checkboxes reload the helper grid. Saving builds a delimited ID list, closes
' the form and invokes the callback. Size and location are read from per-user settings in the
' constructor and written from the options combo.
Imports System.Drawing

Public Class PomDokServis
  Inherits DevExpress.XtraEditors.XtraForm

  ''' <summary>
  ''' The caller sets the fields down to mySklad2 before Load. myVD picks which controls Resursi
  ''' shows, and it is passed through to PomDok_Servis with the warehouse and second header values.
  ''' </summary>
  Friend myVD As Short
  Friend myVS As Short
  Friend mySklad As Short
  ''' <summary>
  ''' When above zero, the row whose RMZ_ID equals this value is focused and scrolled into view at
  ''' load.
  ''' </summary>
  Friend myZagID As Integer = 0
  ''' <summary>
  ''' The caller's table is replaced by a sorted copy and the original is disposed, so the caller
  ''' must not use its own reference afterwards.
  ''' </summary>
  Friend myDT As DataTable = Nothing
  Friend myIsNew As Boolean = False
  ''' <summary>
  ''' Invoked only after a successful save, with the target header ID, which is 0 when new documents
  ''' were created.
  ''' </summary>
  Friend myCallBack As PopulateRMDelegat = Nothing
  Friend myZagID2 As Integer = 0
  Friend mySklad2 As Integer = 0
  ''' <summary>
  ''' Starts True so that handlers fired while the designer initialises controls do not query the
  ''' database.
  ''' </summary>
  Private isLoading As Boolean = True

  Private Sub PomDokServis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    isLoading = True
    Resursi()
    PopulateGridDnevni()
    PopulateGridTemp()
    PopulateComboOpcije()
    isLoading = False
    ' This is set only after isLoading is cleared, so CheckedChanged runs normally, disables the
    ' daily grid and reloads the helper grid.
    If myIsNew Then
      ceNoviDokumenti.Checked = True
    End If
  End Sub

  Public Sub New()
    InitializeComponent()
    ' Runs before Load.
    LoadUserSettings()
  End Sub

  Private Sub Resursi()
    Me.Text = LR(2921, -1) & " - " & LR(214, -1)
    lblTIP.Text = LR(2928, -1) & " - " & LR(1040, -1) & ": " & mySklad
    btnCancel.Text = LR(15, -1)
    btnSave.Text = LR(508, -1)
    Me.colRMZ_DOK.Caption = LR(369, -1)
    Me.colRMZ_DATDOK.Caption = LR(261, -1)
    Me.colRMZ_PARTNER.Caption = LR(495, -1) & "#"
    Me.colPARTNERNAZIV.Caption = LR(495, -1)
    Me.colPZ_DOK.Caption = LR(369, -1)
    Me.colPZ_DATDOK.Caption = LR(261, -1)
    Me.colPZ_PARTNER.Caption = LR(495, -1) & "#"
    Me.col2PARTNERNAZIV.Caption = LR(495, -1)
    Me.colPZ_NASLOV.Caption = LR(336, -1)
    Me.colCHK2.Caption = "Prim"
    Me.colPZ_STATUS.Caption = LR(462, -1)
    Me.colRMZ_DOK2.Caption = LR(369, -1)
    Me.colRMZ_DATDOK2.Caption = LR(261, -1)
    colRMZ_VD2.Caption = "VD"
    Me.ceBrisiStavke.Text = LR(2929, -1)
    Me.ceNoviDokumenti.Text = LR(2930, -1)
    Me.cePoBarKodovima.Text = LR(2207, -1)
    Me.cePotvrdjeno.Text = LR(1179, -1)
    Me.cePrikaziRealizovane.Text = LR(2424, -1)

    ' Value 11 hides the new-documents option and the CHK2 column and shows the confirmed option.
    ' Values 21–23 and 31–33 show the new-documents option. Any other value only hides CHK2.
    Select Case myVD
      Case 11
        Me.ceNoviDokumenti.Visible = False
        Me.cePotvrdjeno.Visible = True
        Me.colCHK2.Visible = False
        Me.colCHK2.VisibleIndex = -1
      Case 21, 22, 23
        Me.ceNoviDokumenti.Visible = True
      Case 31, 32, 33
        Me.ceNoviDokumenti.Visible = True
      Case Else
        Me.colCHK2.Visible = False
        Me.colCHK2.VisibleIndex = -1
    End Select

  End Sub

  Private Sub PopulateGridDnevni()
    If myDT IsNot Nothing Then
      ' Sorting by document number, then date, both descending, puts the newest documents first.
      Dim dv As New DataView(myDT, "", "RMZ_DOK DESC, RMZ_DATDOK DESC", DataViewRowState.CurrentRows)
      myDT.Dispose()
      myDT = dv.ToTable
      dv.Dispose()
      GCDnevni.DataSource = myDT
      If myZagID > 0 Then
        ' LocateByValue returns the grid row handle of the matching row, which is then selected,
        ' focused and scrolled to.
        Dim myR As Integer = GVDnevni.LocateByValue(0, colRMZ_ID, myZagID)
        GVDnevni.SelectRow(myR)
        GVDnevni.FocusedRowHandle = myR
        GCDnevni.ForceInitialize()
        GVDnevni.MakeRowVisible(myR)
      End If
    Else
      GCDnevni.DataSource = Nothing
    End If

  End Sub

  Private Sub PopulateGridTemp()

    Dim dt As DataTable = New DataTable
    Dim par1 As Short = 0
    Dim par2 As Byte = 0

    If ceNoviDokumenti.Checked Then
      par1 = 1
    Else
      par1 = 0
    End If
    If Me.cePrikaziRealizovane.Checked Then
      par2 = 1
    End If

    ' par1 is 1 when new documents are wanted, and par2 is 1 when realised documents should also
    ' be listed.
    dt = classRMZag.PopulateGridServisPomocniDokumenti(par1, par2)
    GCPom.DataSource = dt

    dt.Dispose()

  End Sub

  ''' <summary>
  ''' Builds a two-row lookup source, where ID 0 saves settings and ID 1 deletes them.
  ''' </summary>
  Private Sub PopulateComboOpcije()
    Dim dt As New DataTable("Opcije")
    dt.Columns.Add("ID", Type.GetType("System.Int16"))
    dt.Columns.Add("Naziv", Type.GetType("System.String"))
    Dim dr As DataRow
    dr = dt.NewRow
    dr("ID") = 0
    dr("Naziv") = LR(61, -1)
    dt.Rows.Add(dr)
    dr = dt.NewRow
    dr("ID") = 1
    dr("Naziv") = LR(62, -1)
    dt.Rows.Add(dr)
    cboOpcije.Properties.DataSource = dt
    cboOpcije.Properties.DisplayMember = "Naziv"
    cboOpcije.Properties.ValueMember = "ID"
    Dim colSifra As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
    cboOpcije.Properties.Columns.Add(colSifra)
  End Sub

  Private Sub cboOpcije_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
    If isLoading = False Then
      Dim Opt As Object = cboOpcije.EditValue
      If Opt IsNot Nothing Then
        Dim Izbor As String = Opt.ToString
        Select Case Izbor
          Case "0"
            SaveUserSettings()
          Case "1"
            DeleteUserSettings()
        End Select
        ' Clearing the value lets the same option be chosen again. The change event this raises
        ' sees Nothing and does nothing.
        cboOpcije.EditValue = Nothing
      End If
    End If
  End Sub

  Private Sub LoadUserSettings()
    Try
      ' Keys have the form UserID|FormName|Setting, for example "7|PomDokServis|Size". If any key
      ' is missing, the empty Catch silently skips the remaining settings.
      Me.StartPosition = CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
      Me.ClientSize = New Size(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
      Me.Location = New Point(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
    Catch ex As Exception
    End Try
  End Sub

  Private Sub SaveUserSettings()
    Dim mySetting As classUserSettings

    mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
    mySetting.SettingName = "Size"
    mySetting.Value1 = Me.ClientSize.Width
    mySetting.Value2 = Me.ClientSize.Height
    GetUser.UserSettings.Save(mySetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
    mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
    mySetting.SettingName = "Location"
    mySetting.Value1 = Me.Location.X
    mySetting.Value2 = Me.Location.Y
    GetUser.UserSettings.Save(mySetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")
    mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
    mySetting.SettingName = "StartUp"
    ' StartUp is stored as 0, which as a FormStartPosition is Manual, so the saved Location is
    ' honoured on the next open.
    mySetting.Value1 = 0
    mySetting.Value2 = 0
    GetUser.UserSettings.Save(mySetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
  End Sub

  Private Sub DeleteUserSettings()
  End Sub

  Private Sub ceNoviDokumenti_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceNoviDokumenti.CheckedChanged
    If isLoading = False Then
      ' A new-documents save ignores the focused daily row, so the daily grid is disabled to
      ' match.
      GCDnevni.Enabled = Not ceNoviDokumenti.Checked
      PopulateGridTemp()
    End If
  End Sub

  Private Sub cePrikaziRealizovane_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cePrikaziRealizovane.CheckedChanged
    If isLoading = False Then
      PopulateGridTemp()
    End If
  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Sviraj("IZLAZ")
    Me.Close()
  End Sub

  Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
    Snimi()
  End Sub

  Private Sub Snimi()
    ' This local shadows the field of the same name, so the field keeps its load-time value.
    Dim myZagID As Integer = 0
    Dim ListaPZ_ID As String = ""
    Dim myRowPZ As DataRow
    Dim myErrTxt As String = ""

    If ceNoviDokumenti.Checked Then
      myZagID = 0
    Else
      ' If either of these handle values is focused, no usable daily row is focused, so the save
      ' is refused.
      If GVDnevni.FocusedRowHandle = Integer.MinValue Or GVDnevni.FocusedRowHandle = -2147483646 Then
        WarningMessage(LR(175, -1))
        Exit Sub
      Else
        myZagID = CInt(GVDnevni.GetRowCellValue(GVDnevni.FocusedRowHandle, colRMZ_ID))
      End If
    End If
    ' Builds "PZ_ID|CHK2bit" pairs joined by commas. For example, selected rows 5 and 9 give
    ' "5|b,9|b", where b is what BooleanUBit returns for that row's CHK2.
    For i As Integer = 0 To GVPom.SelectedRowsCount - 1
      myRowPZ = GVPom.GetDataRow(GVPom.GetSelectedRows(i))
      If ListaPZ_ID = "" Then
        ListaPZ_ID = myRowPZ("PZ_ID") & "|" & BooleanUBit(CBool(myRowPZ("CHK2")))
      Else
        ListaPZ_ID = ListaPZ_ID & "," & myRowPZ("PZ_ID") & "|" & BooleanUBit(CBool(myRowPZ("CHK2")))
      End If
    Next
    If ListaPZ_ID = "" Then
      WarningMessage(LR(175, -1))
      Exit Sub
    End If
    ' An empty return string means success. Any non-fatal messages come back in myErrTxt and are
    ' shown afterwards in a notepad window.
    If classRMZag.PomDok_Servis(myZagID, myVD, mySklad, myVS, ListaPZ_ID, ceNoviDokumenti.Checked, ceBrisiStavke.Checked, cePoBarKodovima.Checked, myZagID2, mySklad2, cePotvrdjeno.Checked, myErrTxt) = "" Then
      ' The form closes before the callback runs, so the callback cannot rely on this form's
      ' controls.
      Me.Close()
      If myCallBack IsNot Nothing Then
        myCallBack.Invoke(myZagID)
      End If
      If myErrTxt <> "" Then
        MyNotePad(LR(1105, -1) & ": " & vbNewLine & myErrTxt)
      End If
    End If
  End Sub
End Class
