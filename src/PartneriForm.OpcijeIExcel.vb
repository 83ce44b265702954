' Handles the option picker on the partner list form. Each selected value routes to one action:
' saving or clearing grid settings, clearing the filter, switching the grid layout, reloading or
' exporting the partner cache, importing partners from XML through the cloud document service, or
' opening related forms and Excel import/export. Several actions first check the current user's
' rights for the active firm. Every path ends by clearing the picker's value, so the next choice
' raises the change event again.
Imports LineWin.CloudDocumentManager
Imports System.ServiceModel
Imports System.Threading


Partial Public Class PartneriForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Filtriranje"

#End Region

    Private Sub cboOpcije_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged

        ' Ignores value changes made while the form is still loading.
        If isLoading Then Exit Sub

        Dim MyTag As Object = cboOpcije.EditValue

        If MyTag Is Nothing Then Exit Sub

        ' The tag is compared as text. The later cases are numeric literals, which a tag such as
        ' "5" still matches through Visual Basic's implicit conversion.
        Select Case MyTag.ToString

            Case "0"

                SaveUserSettings()

            Case "1"

                DeleteUserSettings()

            Case "2"

                GView.ColumnsCustomization(New Point(GCC.Width, Me.Top + GCC.Top + 300))

            Case "3"

                myFilter = ""

                ' With the filter cleared, the view shows every row again, so the count label and
                ' button states are refreshed from it.
                dvMain.RowFilter = myFilter
                lblCount.Text = dvMain.Count
                ButtonsEnabled()

            Case 4

                GView.OptionsView.ColumnAutoWidth = Not GView.OptionsView.ColumnAutoWidth

            Case 5

                ThreadPool.QueueUserWorkItem(AddressOf classPartneri.QueuePartneri, 2)

            Case 6

                ThreadPool.QueueUserWorkItem(AddressOf classPartneri.QueuePartneri, 1)

            Case 7

                ' A user whose Sistemski right is 0 for the active firm gets only a warning. Cases
                ' 11, 12, 14 and 18 use the same check.
                If GetUser().UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719, -1))
                ElseIf SaveFD.ShowDialog = Windows.Forms.DialogResult.OK Then

                    Dim myXmlFile As String = SaveFD.FileName

                    ' This reload runs synchronously on the calling thread, unlike the queued
                    ' calls in cases 5 and 6. It finishes before the cache is written.
                    classPartneri.QueuePartneri(1)

                    ' Writing the schema together with the data lets ReadXml rebuild the columns
                    ' with their types, which is how cases 8 and 9 read such a file back.
                    classPartneri.cachePartneri.WriteXml(myXmlFile, XmlWriteMode.WriteSchema)

                End If

            Case 8

                ShowYesNo(LR(955, -1), "", "lorneTra EDI", False)

                ' Declining the confirmation leaves the sub before the picker value is reset.
                If gYesNo = ENUM_YES_NO.NO Then Exit Sub

                Dim myPartneriFile As String
                Dim myResult As String = String.Empty

                If OpenFD.ShowDialog = Windows.Forms.DialogResult.OK Then

                    myPartneriFile = OpenFD.FileName

                    Dim myDS As New DataSet("Partneri")

                    SetHourGlass(True)

                    Try
                        myDS.ReadXml(myPartneriFile)
                    Catch ex As Exception
                        SetHourGlass(False)
                        myDS.Dispose()
                        WarningMessage(ex.Message)
                        ' Exit Select skips the service call but still reaches the picker reset
                        ' after the Select block.
                        Exit Select
                    End Try

                    Dim CDM As New CloudDocumentManagerClient

                    CDM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    CDM.ClientCredentials.UserName.Password = gAutoLoginPassword

                    ' The service address is resolved by name, and the client logs in with the
                    ' auto-login account's user name and password.
                    CDM.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))

                    Try

                        ' Case 9 differs only in passing True as the last argument and in a
                        ' shorter pause before the reload.
                        myResult = CDM.Import_Sifrarnik(gFirmaGUID, 1, myDS, False)
                        CDM.Close()

                        ' A non-empty result is the service's error text. An empty result counts
                        ' as success and queues a partner reload on the thread pool after a pause
                        ' on the calling thread.
                        If Not String.IsNullOrEmpty(myResult) Then
                            WarningMessage(myResult)
                        Else
                            Thread.Sleep(750)
                            ThreadPool.QueueUserWorkItem(AddressOf classPartneri.QueuePartneri, 1)
                        End If

                    Catch ex As Exception

                        CDM.Abort()
                        ' Storing the exception text makes the result non-empty, so the success
                        ' message below is not shown.
                        myResult = ex.ToString()
                        WarningMessage(ex.Message)

                    Finally

                        myDS.Dispose()

                    End Try

                    SetHourGlass(False)

                    ' The success message appears only when the call returned an empty result and
                    ' did not throw.
                    If String.IsNullOrEmpty(myResult) Then OKMessage(LR(956, -1))

                End If

            Case 9

                Dim myPartneriFile As String
                Dim myResult As String = String.Empty

                If OpenFD.ShowDialog = Windows.Forms.DialogResult.OK Then

                    myPartneriFile = OpenFD.FileName

                    Dim myDS As New DataSet("Partneri")

                    SetHourGlass(True)

                    Try
                        myDS.ReadXml(myPartneriFile)
                    Catch ex As Exception
                        SetHourGlass(False)
                        myDS.Dispose()
                        WarningMessage(ex.Message)
                        Exit Select
                    End Try

                    Dim CDM As New CloudDocumentManagerClient

                    CDM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    CDM.ClientCredentials.UserName.Password = gAutoLoginPassword

                    CDM.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))

                    Try

                        myResult = CDM.Import_Sifrarnik(gFirmaGUID, 1, myDS, True)

                        CDM.Close()

                        If Not String.IsNullOrEmpty(myResult) Then
                            WarningMessage(myResult)
                        Else
                            Thread.Sleep(350)
                            ThreadPool.QueueUserWorkItem(AddressOf classPartneri.QueuePartneri, 1)
                        End If

                    Catch ex As Exception

                        CDM.Abort()
                        myResult = ex.ToString()
                        WarningMessage(ex.Message)

                    Finally

                        myDS.Dispose()

                    End Try

                    SetHourGlass(False)

                    If String.IsNullOrEmpty(myResult) Then OKMessage(LR(956, -1))

                End If

            Case 10

                ' Toggles between the grid and the card view. The update mode flag is set only
                ' when switching to the card view.
                Select Case trenutniPogled

                    Case "GView"

                        updateMode = True

                        GCC.MainView = CardView

                        trenutniPogled = "CardView"

                    Case "CardView"

                        GCC.MainView = GView

                        trenutniPogled = "GView"

                End Select

            Case 11

                If GetUser().UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719, -1))
                Else
                    KartonZaposlenog()
                End If

            Case 12

                If GetUser().UserRights(gFirmaGUID).Sistemski = 0 Then
                    WarningMessage(LR(2719, -1))
                Else
                    ' The limits form opens non-modally with this form's size.
                    Dim nForm As Form = New PartneriLimiti With {.myHeight = Me.Height, .myWidth = Me.Width}
                    nForm.Show()
                End If

            Case 13

            Case 14

                If GetUser().UserRights(gFirmaGUID).Sistemski = 0 Then

                    WarningMessage(LR(2719, -1))

                Else

                    MaticnaEvidencija(False)

                End If

            Case 15

                ImportExcelNovi()

            Case 16

                MaticnaEvidencija(True)

            case 17

                ' This option checks a different right: Pravo2 must be above 3.
                if GetUser().UserRights(gFirmaGUID).Pravo2>3 then 

                    Ugovori_Template() 

                Else 

                    warningMessage(LR(2719, -1))

                End if

            Case 18

                If GetUser().UserRights(gFirmaGUID).Sistemski = 0 Then

                    WarningMessage(LR(2719, -1))

                Else

                    Export_Excel()

                End If

            case 19

                ' Detaches the form from its MDI parent and keeps the main form as its owner.
                me.MdiParent = Nothing

                me.Owner = fmain

            Case 20

                Printaj_Adresu(False)

            Case 21

                Printaj_Adrese(True)

            Case 22
            	Kanali_Prodaje()

        End Select

        ' Resetting the value raises the change event again, but that call stops at the Nothing
        ' check.
        cboOpcije.EditValue = Nothing

    End Sub

    ''' <summary>
    ''' Opens the sales channel form modally with type 1 and disposes it when it closes.
    ''' </summary>
    Private Sub Kanali_Prodaje()
        Using kForm As New KanaliForm()
            kForm.myTip = 1
            kForm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub Export_Excel()

        Dim myDT As New DataTable

        ' Builds the export from a copy of the bound view's table. Only the rows that pass the
        ' current filter are included.
        myDT = CType(GCC.DataSource, DataView).ToTable.Copy

        ' The removals run in order. The first name that is not in the table throws, the exception
        ' is discarded, and the names after it are not removed.
        Try

            myDT.Columns.Remove("P_FOTO")
            myDT.Columns.Remove("P_WEB_PASSWORD")
            myDT.Columns.Remove("P_DATUM_VRIJEME")
            myDT.Columns.Remove("P_TIPX")
            myDT.Columns.Remove("P_AUX01")
            myDT.Columns.Remove("P_MJESTORODJENJA")
            myDT.Columns.Remove("P_DOZVOLABORAVKA")
            myDT.Columns.Remove("P_BROJDATUMUGOVORAP")
            myDT.Columns.Remove("P_RADINOSTRANSTVO")
            myDT.Columns.Remove("P_NAZNAKA1")
            myDT.Columns.Remove("P_NAZNAKA2")
            myDT.Columns.Remove("P_RADNOVRIJEME")
            myDT.Columns.Remove("P_RANIJISTAZ")
            myDT.Columns.Remove("P_PIORANIJISTAZ")
            myDT.Columns.Remove("P_MIROVANJESTAZA")
            myDT.Columns.Remove("P_RAZLOGPRESTANKA")
            myDT.Columns.Remove("P_DRUGIPODACI")

        Catch

        End Try

        Dim myCntr As Integer = 0

		' Also drops every grid column hidden by the user (VisibleIndex below 0) whose field
		' exists in the table, so the export follows the visible layout.
		For myCntr = 0 To GView.Columns.Count - 1
			If GView.Columns(myCntr).VisibleIndex < 0 AndAlso myDT.Columns.Contains(GView.Columns(myCntr).FieldName) Then
				myDT.Columns.Remove(GView.Columns(myCntr).FieldName)
			End If
		Next

		myDT.AcceptChanges()

        ' The export form is shown non-modally and receives the prepared table and a default file
        ' name.
        Dim eForm As Form = New ExportToExcelForm With {.myFileName = "Export_Partneri", .inDT = myDT}

        eForm.Show()

    End Sub

    ''' <summary>
    ''' Opens the Excel import form modally for the partner table. The three numeric settings are
    ''' zeroed, and the callback receives the imported data. The Using block disposes the form after
    ''' the dialog closes.
    ''' </summary>
    Private Sub ImportExcelNovi()

        Using eForm As New RMUpitnaImportExcel

            eForm.mySkladiste = 0
            eForm.myVS = 0
            eForm.myZagID = 0
            eForm.CallBackExcel = AddressOf Import_Excel_Novi_CallBack
            eForm.myKonvencija = "Za definiciju kolona kliknite na ?"
            eForm.myPosiljalac = "tblPartneri"
            eForm.ShowDialog(Me)

        End Using

    End Sub

End Class
