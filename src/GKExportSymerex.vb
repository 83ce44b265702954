''' <summary>
''' A form that pulls export data sets for the current firm (gFirmaGUID) from the CloudRMServisi5
''' service and saves them as CSV files, and can also ask that service to resend chosen data sets
''' over FTP. The rgVrsta radio group picks one of seven export routines. Each routine follows the
''' same sequence: create a service client, set it up with the global auto-login credentials and the
''' endpoint address, call one service method, read back the errorMsg and tmpFilename it passed in,
''' then offer a save dialog for the returned bytes. The stock and turnover exports also send the
''' analysis date from deDatumAnalitike; the ranged turnover export additionally needs deOdDatuma.
''' The FTP button builds a pipe-separated string from six checkboxes and the analysis date and
''' passes it to the service, which returns only an error text.
''' </summary>
Public Class GKExportSymerex

    ''' <summary>
    ''' On load the captions are filled in first, then the analysis date is set to today, so the
    ''' date-based exports have a value even if the user never touches the field.
    ''' </summary>
    Private Sub GKExportSymerex_Load(sender As Object, e As EventArgs) Handles Me.Load
        Resursi()
        deDatumAnalitike.EditValue = FMDT(Now, DateFormat.ShortDate)


    End Sub

    ''' <summary>
    ''' The caption of the exit button and of the date label are looked up through LR with the
    ''' numeric arguments shown; the form title is fixed text.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = "Export Symerex"
        btnIzlaz.Text = LR(15, 0)
        lblDatum.Text = LR(104, -1)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ' An empty analysis date is reset to today before dispatch, so Export_Stock,
        ' Export_Turnover and Export_Turnover2 pass CDate a filled-in value rather than an empty
        ' one.
        If deDatumAnalitike.Text = "" Then
            deDatumAnalitike.EditValue = FMDT(Now, DateFormat.ShortDate)
        End If

        ' The selected radio value picks the routine. For example, 4 runs Export_Stock with the
        ' analysis date. A value outside 0 to 6 matches no Case, so nothing is exported and no
        ' message appears.
        Select Case rgVrsta.EditValue
            Case 0 'Customers
                Export_Customers()
            Case 1 'Delivery places
                Export_Delivery_Places()
            Case 2 'Distributors warehouse
                Export_Distributor_Warehouses()
            Case 3 'Materials
                Export_Materials()
            Case 4 'Stock
                Export_Stock()
            Case 5 'Turnover
                Export_Turnover()
            Case 6 'Turnover od datuma
                Export_Turnover2()

        End Select
    End Sub

    ''' <summary>
    ''' This routine sets the pattern the other export routines copy. One service call returns the
    ''' whole CSV content as a byte array. The client is closed or aborted before any UI prompt, and
    ''' the file is written only after the user confirms a save location.
    ''' </summary>
    Private Sub Export_Customers()

        ' The wait cursor is set before the blocking service call, and every exit path below puts
        ' it back to Default.
        Cursor.Current = Cursors.WaitCursor
        Dim objData() As Byte
        Dim errorMsg As String = ""
        Dim tmpFilename As String = ""
        ' A new client is created for each export and is not reused. It is closed after a
        ' completed call and aborted when the call throws.
        Dim BL As New CloudRMServisi5.CloudRMServisi5Client

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Try
            ' The customers call passes 0 as the third argument, where every other export passes
            ' 1. errorMsg and tmpFilename are read after the call as its outputs.
            objData = BL.Export_Symerex_Customers(gFirmaGUID, tmpFilename, 0, errorMsg)
            ' Close runs before errorMsg is checked, so the channel is released even when the
            ' service reports an error. A non-blank errorMsg ends the routine before any dialog
            ' opens, and objData is ignored in that case.
            BL.Close()
            If Not String.IsNullOrWhiteSpace(errorMsg) Then
                Cursor.Current = Windows.Forms.Cursors.Default
                ErrorMessage(errorMsg)
                Exit Sub
            End If
        Catch bex As Exception
            BL.Abort()
            Cursor.Current = Cursors.Default
            Call ErrorMessage(bex.ToString)
            Exit Sub
        End Try

        ' The dialog offers only the CSV filter. With AddExtension and DefaultExt set, a typed
        ' name without an extension gets ".csv" added to it.
        Dim sfd As New SaveFileDialog
        sfd.Title = "Save CSV File"
        sfd.FilterIndex = 0
        sfd.DefaultExt = "csv"
        sfd.Filter = "CSV Files (*.csv)|*.csv"
        sfd.AddExtension = True
        sfd.OverwritePrompt = True
        ' Only the file-name part of the service-supplied name is kept, so any folder it contains
        ' is dropped. For example, "C:\temp\customers.csv" becomes "customers.csv". If the name is
        ' empty, the dialog starts blank.
        sfd.FileName = System.IO.Path.GetFileName(tmpFilename)

        ' When the user cancels, nothing is written and the downloaded bytes are discarded.
        If sfd.ShowDialog() = DialogResult.OK Then
            Try
                ' WriteAllBytes replaces an existing file completely. The user has already
                ' confirmed this through OverwritePrompt.
                System.IO.File.WriteAllBytes(sfd.FileName, objData)
            Catch ex As Exception
                Cursor.Current = Windows.Forms.Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same sequence as Export_Customers; only the service method differs, and it passes 1 as the
    ''' third argument.
    ''' </summary>
    Private Sub Export_Delivery_Places()

        Cursor.Current = Cursors.WaitCursor
        Dim objData() As Byte
        Dim errorMsg As String = ""
        Dim tmpFilename As String = ""
        Dim BL As New CloudRMServisi5.CloudRMServisi5Client

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Try
            objData = BL.Export_Symerex_Delivery_Places(gFirmaGUID, tmpFilename, 1, errorMsg)
            BL.Close()
            If Not String.IsNullOrWhiteSpace(errorMsg) Then
                Cursor.Current = Windows.Forms.Cursors.Default
                ErrorMessage(errorMsg)
                Exit Sub
            End If
        Catch bex As Exception
            BL.Abort()
            Cursor.Current = Cursors.Default
            Call ErrorMessage(bex.ToString)
            Exit Sub
        End Try

        Dim sfd As New SaveFileDialog
        sfd.Title = "Save CSV File"
        sfd.FilterIndex = 0
        sfd.DefaultExt = "csv"
        sfd.Filter = "CSV Files (*.csv)|*.csv"
        sfd.AddExtension = True
        sfd.OverwritePrompt = True
        sfd.FileName = System.IO.Path.GetFileName(tmpFilename)

        If sfd.ShowDialog() = DialogResult.OK Then
            Try
                System.IO.File.WriteAllBytes(sfd.FileName, objData)
            Catch ex As Exception
                Cursor.Current = Windows.Forms.Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same sequence as Export_Customers, using the distributor-warehouse service method.
    ''' </summary>
    Private Sub Export_Distributor_Warehouses()

        Cursor.Current = Cursors.WaitCursor
        Dim objData() As Byte
        Dim errorMsg As String = ""
        Dim tmpFilename As String = ""
        Dim BL As New CloudRMServisi5.CloudRMServisi5Client

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Try
            objData = BL.Export_Symerex_Distributor_Warehouses(gFirmaGUID, tmpFilename, 1, errorMsg)
            BL.Close()
            If Not String.IsNullOrWhiteSpace(errorMsg) Then
                Cursor.Current = Windows.Forms.Cursors.Default
                ErrorMessage(errorMsg)
                Exit Sub
            End If
        Catch bex As Exception
            BL.Abort()
            Cursor.Current = Cursors.Default
            Call ErrorMessage(bex.ToString)
            Exit Sub
        End Try

        Dim sfd As New SaveFileDialog
        sfd.Title = "Save CSV File"
        sfd.FilterIndex = 0
        sfd.DefaultExt = "csv"
        sfd.Filter = "CSV Files (*.csv)|*.csv"
        sfd.AddExtension = True
        sfd.OverwritePrompt = True
        sfd.FileName = System.IO.Path.GetFileName(tmpFilename)

        If sfd.ShowDialog() = DialogResult.OK Then
            Try
                System.IO.File.WriteAllBytes(sfd.FileName, objData)
            Catch ex As Exception
                Cursor.Current = Windows.Forms.Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same sequence as Export_Customers, using the materials service method.
    ''' </summary>
    Private Sub Export_Materials()

        Cursor.Current = Cursors.WaitCursor
        Dim objData() As Byte
        Dim errorMsg As String = ""
        Dim tmpFilename As String = ""
        Dim BL As New CloudRMServisi5.CloudRMServisi5Client

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Try
            objData = BL.Export_Symerex_Materials(gFirmaGUID, tmpFilename, 1, errorMsg)
            BL.Close()
            If Not String.IsNullOrWhiteSpace(errorMsg) Then
                Cursor.Current = Windows.Forms.Cursors.Default
                ErrorMessage(errorMsg)
                Exit Sub
            End If
        Catch bex As Exception
            BL.Abort()
            Cursor.Current = Cursors.Default
            Call ErrorMessage(bex.ToString)
            Exit Sub
        End Try

        Dim sfd As New SaveFileDialog
        sfd.Title = "Save CSV File"
        sfd.FilterIndex = 0
        sfd.DefaultExt = "csv"
        sfd.Filter = "CSV Files (*.csv)|*.csv"
        sfd.AddExtension = True
        sfd.OverwritePrompt = True
        sfd.FileName = System.IO.Path.GetFileName(tmpFilename)

        If sfd.ShowDialog() = DialogResult.OK Then
            Try
                System.IO.File.WriteAllBytes(sfd.FileName, objData)
            Catch ex As Exception
                Cursor.Current = Windows.Forms.Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same sequence as Export_Customers, but this call also sends the analysis date.
    ''' </summary>
    Private Sub Export_Stock()

        Cursor.Current = Cursors.WaitCursor
        Dim objData() As Byte
        Dim errorMsg As String = ""
        Dim tmpFilename As String = ""
        Dim BL As New CloudRMServisi5.CloudRMServisi5Client

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Try
            ' The analysis date is converted with CDate. It holds either the short-date text set
            ' on load or in btnExport_Click, or the value the user picked.
            objData = BL.Export_Symerex_Stock(gFirmaGUID, CDate(deDatumAnalitike.EditValue), tmpFilename, 1, errorMsg)
            BL.Close()
            If Not String.IsNullOrWhiteSpace(errorMsg) Then
                Cursor.Current = Windows.Forms.Cursors.Default
                ErrorMessage(errorMsg)
                Exit Sub
            End If
        Catch bex As Exception
            BL.Abort()
            Cursor.Current = Cursors.Default
            Call ErrorMessage(bex.ToString)
            Exit Sub
        End Try

        Dim sfd As New SaveFileDialog
        sfd.Title = "Save CSV File"
        sfd.FilterIndex = 0
        sfd.DefaultExt = "csv"
        sfd.Filter = "CSV Files (*.csv)|*.csv"
        sfd.AddExtension = True
        sfd.OverwritePrompt = True
        sfd.FileName = System.IO.Path.GetFileName(tmpFilename)

        If sfd.ShowDialog() = DialogResult.OK Then
            Try
                System.IO.File.WriteAllBytes(sfd.FileName, objData)
            Catch ex As Exception
                Cursor.Current = Windows.Forms.Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same sequence as Export_Stock, using the turnover service method with the single analysis
    ''' date.
    ''' </summary>
    Private Sub Export_Turnover()

        Cursor.Current = Cursors.WaitCursor
        Dim objData() As Byte
        Dim errorMsg As String = ""
        Dim tmpFilename As String = ""
        Dim BL As New CloudRMServisi5.CloudRMServisi5Client

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Try
            objData = BL.Export_Symerex_Turnover(gFirmaGUID, CDate(deDatumAnalitike.EditValue), tmpFilename, 1, errorMsg)
            BL.Close()
            If Not String.IsNullOrWhiteSpace(errorMsg) Then
                Cursor.Current = Windows.Forms.Cursors.Default
                ErrorMessage(errorMsg)
                Exit Sub
            End If
        Catch bex As Exception
            BL.Abort()
            Cursor.Current = Cursors.Default
            Call ErrorMessage(bex.ToString)
            Exit Sub
        End Try

        Dim sfd As New SaveFileDialog
        sfd.Title = "Save CSV File"
        sfd.FilterIndex = 0
        sfd.DefaultExt = "csv"
        sfd.Filter = "CSV Files (*.csv)|*.csv"
        sfd.AddExtension = True
        sfd.OverwritePrompt = True
        sfd.FileName = System.IO.Path.GetFileName(tmpFilename)

        If sfd.ShowDialog() = DialogResult.OK Then
            Try
                System.IO.File.WriteAllBytes(sfd.FileName, objData)
            Catch ex As Exception
                Cursor.Current = Windows.Forms.Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Export_Turnover2()
        ' This option needs a start date. If deOdDatuma is empty, a warning is shown and the
        ' routine returns before the cursor changes or a client is created.
        If deOdDatuma.Text = "" Then
            MsgBox("Za ovu opciju marte upisati Datum od", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        Dim objData() As Byte
        Dim errorMsg As String = ""
        Dim tmpFilename As String = ""
        Dim BL As New CloudRMServisi5.CloudRMServisi5Client
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Try
            ' The start date goes before the analysis date, which acts as the end of the range.
            ' The two dates are not compared here, so the service receives them exactly as
            ' entered.
            objData = BL.Export_Symerex_Turnover2(gFirmaGUID, CDate(deOdDatuma.EditValue), CDate(deDatumAnalitike.EditValue), tmpFilename, 1, errorMsg)
            BL.Close()
            If Not String.IsNullOrWhiteSpace(errorMsg) Then
                Cursor.Current = Windows.Forms.Cursors.Default
                ErrorMessage(errorMsg)
                Exit Sub
            End If
        Catch bex As Exception
            BL.Abort()
            Cursor.Current = Cursors.Default
            Call ErrorMessage(bex.ToString)
            Exit Sub
        End Try

        Dim sfd As New SaveFileDialog
        sfd.Title = "Save CSV File"
        sfd.FilterIndex = 0
        sfd.DefaultExt = "csv"
        sfd.Filter = "CSV Files (*.csv)|*.csv"
        sfd.AddExtension = True
        sfd.OverwritePrompt = True
        sfd.FileName = System.IO.Path.GetFileName(tmpFilename)

        If sfd.ShowDialog() = DialogResult.OK Then
            Try
                System.IO.File.WriteAllBytes(sfd.FileName, objData)
            Catch ex As Exception
                Cursor.Current = Windows.Forms.Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds a compact date string from today: the four-digit year followed by the month and day,
    ''' each padded to two digits. For example, month 3 and day 5 give "0305" after the year.
    ''' </summary>
    Private Function PripremiFileNameDatum() As String
        ' FormatDateTime returns short-date text, which is implicitly converted back to a Date
        ' under the current culture. The result is today with no time part.
        Dim datumAnalitike As Date = FormatDateTime(Now, DateFormat.ShortDate)
        Dim godina As String = Year(datumAnalitike)
        Dim mjesec As String = Month(datumAnalitike).ToString.PadLeft(2, "0"c)
        Dim dan As String = DateAndTime.Day(datumAnalitike).ToString.PadLeft(2, "0"c)
        Return godina & mjesec & dan
    End Function

    ''' <summary>
    ''' Asks the service to resend the checked data sets for the analysis date. Nothing is
    ''' downloaded or saved locally here.
    ''' </summary>
    Private Sub btrnSendFTP_Click(sender As Object, e As EventArgs) Handles btrnSendFTP.Click
        Dim cf As String = ""

        ' Unlike btnExport_Click, an empty date here does not fall back to today. The handler
        ' warns the user and stops.
        If deDatumAnalitike.Text = "" Then
            MsgBox("Niste upisali datum.", MsgBoxStyle.Exclamation, "UPOZORENJE")
            Exit Sub
        End If

        ' At least one of the six checkboxes must be ticked before the service is contacted.
        If Not ceCustomers.Checked And Not ceDelivery.Checked And Not ceWarehouses.Checked And Not ceMaterials.Checked And Not ceStock.Checked And Not ceTurnover.Checked Then
            MsgBox("Niste ništa selektirali.", vbExclamation, "UPOZORENJE")
            Exit Sub
        End If


        ' The flags are added in a fixed order: customers, delivery places, warehouses, materials,
        ' stock, turnover. Each is "0" or "1", joined by "|". Only its position identifies each
        ' flag; for example, customers and stock alone give "1|0|0|0|1|0".
        If Not ceCustomers.Checked Then
            cf = "0"
        Else
            cf = "1"
        End If

        If Not ceDelivery.Checked Then
            cf = cf & "|0"
        Else
            cf = cf & "|1"
        End If

        If Not ceWarehouses.Checked Then
            cf = cf & "|0"
        Else
            cf = cf & "|1"
        End If

        If Not ceMaterials.Checked Then
            cf = cf & "|0"
        Else
            cf = cf & "|1"
        End If

        If Not ceStock.Checked Then
            cf = cf & "|0"
        Else
            cf = cf & "|1"
        End If

        If Not ceTurnover.Checked Then
            cf = cf & "|0"
        Else
            cf = cf & "|1"
        End If

        ' The date is written as year-month-day with the month and day padded to two digits. For
        ' example, month 3 and day 5 become "-03-05" after the year, so the digits do not depend
        ' on the culture's short-date format.
        Dim datum As String = Year(CDate(deDatumAnalitike.EditValue)).ToString & "-" & Month(CDate(deDatumAnalitike.EditValue)).ToString.PadLeft(2, "0"c) & "-" & DateAndTime.Day(CDate(deDatumAnalitike.EditValue)).ToString.PadLeft(2, "0"c)

        ' The date becomes the seventh field. With the example above, cf ends as "1|0|0|0|1|0|"
        ' followed by the year and "-03-05".
        cf = cf & "|" & datum


        Dim errorMsg As String = ""
        ' This handler never sets the wait cursor, although its error paths reset the cursor to
        ' Default.
        Dim BL As New CloudRMServisi5.CloudRMServisi5Client
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Try
            ' Here the return value itself is the error text, and a blank or whitespace-only
            ' result means success. The analysis date is sent both as a Date argument and inside
            ' cf.
            errorMsg = BL.Export_Symerex_FTP(gFirmaGUID, CDate(deDatumAnalitike.EditValue), cf)
            BL.Close()
            If Not String.IsNullOrWhiteSpace(errorMsg) Then
                Cursor.Current = Windows.Forms.Cursors.Default
                ErrorMessage(errorMsg)
                Exit Sub
            End If
            ' On success, cf is shown back to the user, so they can see which flags and which date
            ' were sent.
            MsgBox("Odabrane datotke su ponovo poslane." & vbNewLine & cf, MsgBoxStyle.Information, "FTP")
        Catch ex As Exception
            BL.Abort()
            Cursor.Current = Windows.Forms.Cursors.Default
            ErrorMessage(ex.ToString)
        End Try
    End Sub
End Class
