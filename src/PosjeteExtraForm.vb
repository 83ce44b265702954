' Lets the user edit extra-charge rows for one item, identified by MyID, in a grid and send them
' to the CloudHotel service. The Load handler builds the lookups, restores the saved grid layout
' and window placement, applies captions and formats, and then binds the grid. Rep_Calc_Leave
' keeps price, discount percent and discounted price consistent as the user edits. Snimi sends a
' copy of the bound table through ExtraUsluge_Snimi. The options combo saves or clears the layout.
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class PosjeteExtraForm
    ''' <summary>
    ''' Sent to ExtraUsluge_Snimi as the record ID. It stays -1 unless the caller sets it before the
    ''' form is saved.
    ''' </summary>
    Friend MyID As Integer = -1

    ''' <summary>
    ''' Stays True until Load finishes, so cboOpcije_EditValueChanged ignores changes made while the
    ''' form is being set up.
    ''' </summary>
    Private IsLoading As Boolean = True


    ''' <summary>
    ''' One layout file per Windows profile, with no user ID in the path, whereas the size and
    ''' location keys include GetUser.UserID.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_PosjeteExtraForm_GC.xml"

    Private Sub PosjeteExtraForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IsLoading = True

        Call PopulateComboOpcije()

        Call PopulateRepository()
        ' Runs before Resursi, so the captions and number formats Resursi sets are applied after
        ' the saved layout is restored.
        Call LoadUserSettings()
        Call Resursi()
        Call PopulateGrid()
        IsLoading = False
    End Sub
    Private Sub Resursi()
        Me.Text = LR(1501, -1) & " - " & gHotel_ObjekatNaziv
        btnSave.Text = LR(162, 0)
        btnCancel.Text = LR(56, 1)
        col_Include.Caption = LR(1584, -1)
        col_POSE_ARTIKAL.Caption = LR(347, -1)
        col_Naziv.Caption = LR(336, -1)
        col_POSE_CIJENA.Caption = LR(922, -1)
        col_POSE_POPUST.Caption = LR(1077, -1)
        col_POSE_CIJENAPOPUST.Caption = LR(922, -1) & "-" & LR(1077, -1)
        col_POSE_FREQ.Caption = LR(1589, -1)
        col_POSE_UCIJENI.Caption = LR(1590, -1)
        col_POSE_KOL.Caption = LR(929, -1)
        col_Grupa.Caption = LR(341, -1)
        col_POSE_VAUCHER.Caption = LR(1175, -1)

        Rep_Lookup_Freq.NullText = ""


        ' N2 shows two decimals, which matches the two-decimal rounding Rep_Calc_Leave applies.
        GView.Columns("POSE_CIJENA").DisplayFormat.FormatString = "N2"
        GView.Columns("POSE_CIJENA").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GView.Columns("POSE_POPUST").DisplayFormat.FormatString = "N2"
        GView.Columns("POSE_POPUST").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GView.Columns("POSE_CIJENAPOPUST").DisplayFormat.FormatString = "N2"
        GView.Columns("POSE_CIJENAPOPUST").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        GView.Columns("POSE_KOL").DisplayFormat.FormatString = "N2"
        GView.Columns("POSE_KOL").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
    End Sub
    Private Sub PopulateGrid()
        Dim tmpDT As New DataTable

        Dim S As New CloudHotel.CloudHotelClient
        S.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        S.ClientCredentials.UserName.Password = gAutoLoginPassword
        S.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            S.Close()
        Catch Ex As Net.WebException
            GlobalServiceMessage("PosjeteExtraForm-PopulateGrid", Ex.ToString)
            Exit Sub
        Catch ex1 As Exception
            WarningMessage("PosjeteExtraForm-PopulateGrid:" & ex1.ToString)
            Exit Sub
        End Try

        ' Snimi later casts this DataSource back to a DataTable, so the grid must stay bound to a
        ' DataTable.
        GControl.DataSource = tmpDT

        tmpDT.Dispose()

    End Sub
    
    Private Sub PopulateRepository()
        Dim dt As New DataTable
        'Populate Repository
        dt = New DataTable
        ' The values are added as strings but stored as Int16 by the column type, so they match
        ' the grid column's 0/1 values.
        dt.Columns.Add("VM", Type.GetType("System.Int16"))
        dt.Columns.Add("DM", Type.GetType("System.String"))
        dt.Rows.Add(New String() {CStr(0), LR(1591, -1)})
        dt.Rows.Add(New String() {CStr(1), LR(1592, -1)})

        Rep_Lookup_Freq.DataSource = dt
        Rep_Lookup_Freq.ValueMember = "VM"
        Rep_Lookup_Freq.DisplayMember = "DM"

        Dim info As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        ' A single column with no header, so the dropdown lists only the display text.
        info = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "", 80) 'filler
        Rep_Lookup_Freq.Columns.Add(info)
        dt.Dispose()


    End Sub

    Private Sub PopulateComboOpcije()
        Dim tmpDT As New DataTable
        tmpDT.TableName = "Opcije"
        tmpDT.Columns.Add("ID", Type.GetType("System.Int16"))
        tmpDT.Columns.Add("Naziv", Type.GetType("System.String"))


        Dim r As DataRow
        r = tmpDT.NewRow
        r("ID") = 0
        r("Naziv") = LR(61, -1)
        tmpDT.Rows.Add(r)

       
        r = tmpDT.NewRow
        r("ID") = 1
        r("Naziv") = LR(62, -1)
        tmpDT.Rows.Add(r)

        cboOpcije.Properties.DataSource = tmpDT
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim info0 As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        info0 = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(info0)
    End Sub


    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        ' Resetting EditValue to Nothing below raises this event again, and the IsNot Nothing
        ' check ends that second call.
        If IsLoading Then Exit Sub
        Dim s As Object = cboOpcije.EditValue
        If s IsNot Nothing Then
            Select Case s.ToString
                ' 0 saves the current layout and placement, and 1 deletes the layout file.
                Case "0"
                    Call SaveUserSettings()
                Case "1"
                    Call DeleteUserSettings()
            End Select
            ' Clearing the value lets the same option be picked again next time.
            cboOpcije.EditValue = Nothing
        End If
    End Sub
    Private Sub LoadUserSettings()
        ' Size, location and startup are read only when the layout file exists, so
        ' DeleteUserSettings also stops them from being applied.
        If File.Exists(putDoXML) Then

            ' The grid has to be initialized before RestoreLayoutFromXml can map the saved
            ' columns.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try

                ' Keys have the form UserID|FormName|Setting. A missing key or a bad number is
                ' caught below, and the form keeps its designer values.
                Me.StartPosition = CType(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1), FormStartPosition)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), _
                                         CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), _
                                        CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        'First save gviews layout in xml
        GView.SaveLayoutToXml(putDoXML)

        'Save size form
        Dim S As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        S.SettingName = "Size"
        S.Value1 = CStr(Me.ClientSize.Width)
        S.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(S, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        'Save location
        S = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        S.SettingName = "Location"
        S.Value1 = CStr(Me.Location.X)
        S.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(S, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        'Load at start up
        S = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        S.SettingName = "StartUp"
        ' 0 converts to FormStartPosition.Manual, so LoadUserSettings can place the form at the
        ' saved Location.
        S.Value1 = CStr(0)
        S.Value2 = CStr(0)
        GetUser.UserSettings.Save(S, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    ''' <summary>
    ''' Only the XML file is removed, and the stored size and location entries stay. The form closes
    ''' only when a file was actually deleted.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

   
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Call Snimi()
    End Sub

    ''' <summary>
    ''' Closes without calling the service, so grid edits are not sent.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Call Sviraj("IZLAZ")
        Me.Close()
    End Sub


    ''' <summary>
    ''' Runs when the calculator editor loses focus. The focused column shows which of the three
    ''' values the user typed, and the other values are derived from it.
    ''' </summary>
    Private Sub Rep_Calc_Leave(sender As Object, e As EventArgs) Handles Rep_Calc.Leave
        Dim rowHandle As Integer = GView.FocusedRowHandle
        Dim r As DataRow = GView.GetDataRow(rowHandle)
        If r Is Nothing Then Exit Sub

        ' CDec(FormatNumber(x, 2)) rounds through a culture-formatted string, so each value starts
        ' at two decimals.
        Dim cijena As Decimal = CDec(FormatNumber(r("POSE_CIJENA"), 2))
        Dim popust As Decimal = CDec(FormatNumber(r("POSE_POPUST"), 2))
        Dim cijenapopust As Decimal = CDec(FormatNumber(r("POSE_CIJENAPOPUST"), 2))
        Dim iznosPopust As Decimal = 0D

        Select Case GView.FocusedColumn.Name
            ' Price edited: the percent is kept and the discounted price is recomputed. For
            ' example, 100 with 10 gives a discount of 10 and 90.
            Case "col_POSE_CIJENA"
                'cijena unesena
                iznosPopust = (cijena * popust) / 100D
                ' FormatNumber with no digit count uses the regional default number of decimals.
                iznosPopust = CDec(FormatNumber(iznosPopust))
                cijenapopust = CDec(FormatNumber(cijena - iznosPopust, 2))

            ' Discount edited after a price exists: the same formula as for a price edit, with the
            ' price kept.
            Case "col_POSE_POPUST"
                'popust unesen naknadno kada je vec unesena cijena
                iznosPopust = (cijena * popust) / 100D
                iznosPopust = CDec(FormatNumber(iznosPopust))
                cijenapopust = CDec(FormatNumber(cijena - iznosPopust, 2))

            ' Discounted price edited: the percent is derived from it. For example, a price of 80
            ' and a discounted price of 60 give 20 off, so the percent is 25.00.
            Case "col_POSE_CIJENAPOPUST"
                'USA CIJENU POPUST
                iznosPopust = cijena - cijenapopust
                iznosPopust = CDec(FormatNumber(iznosPopust))

                ' A zero price would divide by zero, so the percent is forced to 0.
                If cijena <> 0 Then
                    popust = (iznosPopust / cijena) * 100D
                    popust = CDec(FormatNumber(popust, 2))
                Else
                    popust = CDec(FormatNumber(0, 2))
                End If
        End Select
        'Smjeste sve updatane vrijednosti u grid
        GView.SetRowCellValue(rowHandle, "POSE_CIJENA", cijena)
        GView.SetRowCellValue(rowHandle, "POSE_POPUST", popust)
        GView.SetRowCellValue(rowHandle, "POSE_CIJENAPOPUST", cijenapopust)
    End Sub
    Private Sub Snimi()
        Dim ErrorMSG As String = ""
        Dim S As New CloudHotel.CloudHotelClient
        S.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        S.ClientCredentials.UserName.Password = gAutoLoginPassword
        S.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            Dim ds As New DataSet
            ' A DataTable can belong to only one DataSet, so a copy is added and the grid's own
            ' table stays unchanged.
            ds.Tables.Add(CType(GControl.DataSource, DataTable).Copy())
            S.ExtraUsluge_Snimi(gFirmaGUID, MyID, ds, ErrorMSG)
            S.Close()
            ' A non-empty ErrorMSG after the call means the service rejected the save. It is shown
            ' and the form stays open.
            If ErrorMSG <> "" Then
                GlobalServiceMessage("PosjeteExtraForm-Snimi", ErrorMSG)
                Exit Sub
            End If

        Catch Ex As Net.WebException
            ' Abort is used instead of Close because the channel may be faulted after an
            ' exception.
            S.Abort()
            GlobalServiceMessage("PosjeteExtraForm-Snimi", Ex.ToString)
            Exit Sub
        Catch ex1 As Exception
            S.Abort()
            WarningMessage("PosjeteExtraForm-Snimi:" & ex1.ToString)
            Exit Sub
        End Try
        ' Reached only after a save with no error, and then the form closes.
        Sviraj("Stavka")
        Me.Close()
    End Sub

   
End Class
