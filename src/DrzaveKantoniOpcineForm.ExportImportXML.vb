' Gives the form's options lookup a fixed command list and runs the chosen command, then clears
' the selection. The commands save or delete settings, queue loads of the three cached tables,
' clear row filters, or exchange those tables as XML. Export copies the three cached tables into
' one DataSet and writes it to a file the user picks. Import reads such a file, sends it to the
' CloudSifrarnici2 service for the current firm, and on success reloads the three tables.
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class DrzaveKantoniOpcineForm
    Inherits DevExpress.XtraEditors.XtraForm

    'ovo je da popuni ComboBox sa Settingsima

    Private Sub PopulateComboOpcije()

        ' The ID values here must match the Case labels in cboOpcije_EditValueChanged, because the
        ' handler dispatches on the selected ID while the user sees only Naziv.
        Dim dtOpcije As New DataTable("Opcije")
        dtOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dr As DataRow = dtOpcije.NewRow()
        dr("ID") = 0 : dr("Naziv") = LR(61, -1)  ' snimi postavke 
        dtOpcije.Rows.Add(dr)

        dr = dtOpcije.NewRow()
        dr("ID") = 1 : dr("Naziv") = LR(62, -1)  ' obrisi postavke
        dtOpcije.Rows.Add(dr)

        dr = dtOpcije.NewRow()
        dr("ID") = 2 : dr("Naziv") = "Sync" ' Sync all
        dtOpcije.Rows.Add(dr)

        dr = dtOpcije.NewRow()
        dr("ID") = 3 : dr("Naziv") = "Refresh" ' Refresh form
        dtOpcije.Rows.Add(dr)

        dr = dtOpcije.NewRow()
        dr("ID") = 4 : dr("Naziv") = LR(161, -1)  ' suspendsettings
        dtOpcije.Rows.Add(dr)

        dr = dtOpcije.NewRow()
        dr("ID") = 5 : dr("Naziv") = "Export računa XML"
        dtOpcije.Rows.Add(dr)

        dr = dtOpcije.NewRow()
        dr("ID") = 6 : dr("Naziv") = "Import računa XML"
        dtOpcije.Rows.Add(dr)

        Me.cboOpcije.Properties.DataSource = dtOpcije
        Me.cboOpcije.Properties.DisplayMember = "Naziv"
        Me.cboOpcije.Properties.ValueMember = "ID"

        ' Only Naziv gets a lookup column, 60 wide, so ID stays hidden in the dropdown.
        Dim colX As New LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(colX)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        ' isLoading suppresses commands while the form sets values itself.
        If isLoading Then Exit Sub

        Dim v As Object = Me.cboOpcije.EditValue
        If v Is Nothing Then Exit Sub

        ' The Case labels are integers while the tested value is text, so VB converts for the
        ' comparison: selecting ID 5 gives "5", which matches Case 5.
        Select Case v.ToString

            Case 0  ' snimi postavke 
                Me.SaveUserSettings()

            Case 1
                Me.DeleteUserSettings()

            ' The three loads go to the thread pool and return at once, so they may run
            ' concurrently and finish in any order. Sync passes 2 as the state, Refresh passes 1.
            Case 2
                ' syncAll
                ThreadPool.QueueUserWorkItem(AddressOf classDrzaveKantoniOpcine.QueueDrzave, 2)
                ThreadPool.QueueUserWorkItem(AddressOf classDrzaveKantoniOpcine.QueueKantoni, 2)
                ThreadPool.QueueUserWorkItem(AddressOf classDrzaveKantoniOpcine.QueueGradovi, 2)

            Case 3
                ThreadPool.QueueUserWorkItem(AddressOf classDrzaveKantoniOpcine.QueueDrzave, 1)
                ThreadPool.QueueUserWorkItem(AddressOf classDrzaveKantoniOpcine.QueueKantoni, 1)
                ThreadPool.QueueUserWorkItem(AddressOf classDrzaveKantoniOpcine.QueueGradovi, 1)

            Case 4
                ' Empty filters on all three views show every row.
                myFilterDrzave = ""
                dvDrzave.RowFilter = myFilterDrzave

                myFilterKantoni = ""
                dvKantoni.RowFilter = myFilterKantoni

                myFilterOpcine = ""
                dvOpcine.RowFilter = myFilterOpcine

                ButtonsEnabled()

            Case 5
                Export_Racuna_XML()

            Case 6
                Import_Racuna_XML()

        End Select

        ' Clearing the value lets the same option be chosen again. This raises EditValueChanged
        ' once more, and that call ends at the Nothing check.
        Me.cboOpcije.EditValue = Nothing

    End Sub

    Private Sub Export_Racuna_XML()

        Dim ds As New DataSet("RACUNI_DS")

        ' Copies are added because a DataTable can belong to only one DataSet, and the export then
        ' works on a snapshot.
        ds.Tables.Add(classDrzaveKantoniOpcine.cacheDrzave.Copy)
        ds.Tables.Add(classDrzaveKantoniOpcine.cacheKantoni.Copy)
        ds.Tables.Add(classDrzaveKantoniOpcine.cacheGradovi.Copy)
        ' Commits pending edits so every row is written in its current state.
        ds.AcceptChanges()

        Dim dlg As New System.Windows.Forms.SaveFileDialog

        dlg.Title = "Save XML File"
        dlg.DefaultExt = "xml"
        dlg.Filter = "XML Files (*.xml)|*.xml"
        dlg.FilterIndex = 0
        dlg.AddExtension = True
        dlg.OverwritePrompt = True
        dlg.FileName = "Export_Racuna"

        If dlg.ShowDialog() = DialogResult.OK Then
            ' WriteXml with only a file name writes data without an inline schema. Cancelling the
            ' dialog writes nothing.
            ds.WriteXml(dlg.FileName)
        End If

    End Sub

    Private Sub Import_Racuna_XML()

        Dim ds As DataSet
        Dim fileName As String = ""

        Dim dlg As New System.Windows.Forms.OpenFileDialog

        dlg.Title = "Open XML File"
        dlg.DefaultExt = "xml"
        dlg.Filter = "XML Files (*.xml)|*.xml"
        dlg.FilterIndex = 0
        dlg.AddExtension = True

        If dlg.ShowDialog() = DialogResult.OK Then
            fileName = dlg.FileName

            ' restore data from xml file
            ds = New DataSet("RACUNI_DS")
            ' A file that is no XML ends the import with its message; the handler then clears the combo.
            Try
                ' Reading into an empty DataSet infers its tables and columns from the file's
                ' elements.
                ds.ReadXml(fileName)
            Catch ex As Exception
                WarningMessage(ex.Message)
                Exit Sub
            End Try

            ' sada treba snimiti tabelu u bazu

            Dim result As String = ""

            ' The client authenticates with the auto-login user and password and uses the endpoint
            ' address looked up by service name.
            Dim myCloud As LineWin.CloudSifrarnici2.CloudSifrarnici2Client = New LineWin.CloudSifrarnici2.CloudSifrarnici2Client()

            myCloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            myCloud.ClientCredentials.UserName.Password = gAutoLoginPassword
            myCloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

            Try

                result = myCloud.Import_Racuna_XML(gFirmaGUID, ds)

                ' A non-empty result is treated as the service's error text. It is shown and the
                ' import stops before any reload.
                If result <> "" Then
                    WarningMessage(result)
                    Exit Sub
                End If
            Catch ex As Exception
                GlobalServiceMessage("Import_Racuna_XML", ex.ToString)
                Exit Sub
            End Try

            ' suavr uradi refresh u memcache

            classDrzaveKantoniOpcine.QueueDrzave(1)
            ' These loads run directly on the UI thread, not queued, with the same argument 1 as
            ' Refresh. The completion message therefore appears only after they return.
            classDrzaveKantoniOpcine.QueueKantoni(1)
            classDrzaveKantoniOpcine.QueueGradovi(1)

            ds.Dispose()

            MsgBox("Ažuriranje završeno")

        End If

    End Sub

End Class
