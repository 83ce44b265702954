' Exports company data for a date range from the CloudRMServisi5 web service into delimited text
' files that the user saves through a dialog. The export button cleans the code typed into txtFEC,
' fills empty dates, and picks one export routine from the radio group value. Each routine takes
' the same path. It opens a client with the auto-login credentials and the resolved endpoint, then
' calls one service method with the firm GUID, both dates and the code. It stops on an exception
' or a non-blank Message; otherwise it turns the returned table or tables into delimited text,
' encodes it as UTF-8 and writes it where the user chooses. The suggested file name is built from
' the code and the To date through PripremiFileNameDatum.
Imports System.IO
Imports System.ServiceModel
Imports System.Text
Imports LineWin.CloudRMServisi5

''' <summary>
''' The form keeps no fields of its own, so each export reads the dates and the code from the
''' controls at the moment it runs.
''' </summary>
Public Class GKExportBrineDor

    ''' <summary>
    ''' On load the range defaults to the first of January of the current year through the current
    ''' moment; the start is built as a year plus "-01-01" string before FMDT receives it.
    ''' </summary>
    Private Sub GKExportBrineDor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        deOdDatum.EditValue = (FMDT(Year(Now) & "-01-01"))
        deDoDatum.EditValue = (FMDT(Now))
    End Sub
    ''' <summary>
    ''' The window title is fixed English text, while the exit button and the two date labels get
    ''' their text from LR calls with the given indices.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = "Export BrineDor"
        btnIzlaz.Text = LR(15)
        lblOdDatum.Text = LR(568)
        lblDoDatum.Text = LR(569)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The checks run before dispatch, so every export sees a filled date range and a code without
    ''' spaces.
    ''' </summary>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ' Emptiness is judged by the editors' Text, but the exports read EditValue, so clearing a
        ' field restores the same defaults used on load.
        If deOdDatum.Text = "" Then deOdDatum.EditValue = (FMDT(Year(Now) & "-01-01"))
        If deDoDatum.Text = "" Then deDoDatum.EditValue = (FMDT(Now))

        ' An empty code becomes "XXX"; otherwise leading, trailing and inner spaces are all
        ' removed, so " A B " becomes "AB". The result is written back into the box, so the user
        ' sees the exact code that file names and service calls will use.
        If txtFEC.Text = "" Then
            txtFEC.Text = "XXX"
        Else
            txtFEC.Text = txtFEC.Text.Trim().Replace(" ", "")
        End If

        ' Values 0 to 6 each select one export; any other value matches no Case and nothing
        ' happens. Choice 2 always asks for the extended variant and passes the checkbox state as
        ' the all flag.
        Select Case rgVrsta.EditValue
            Case 0
                Export_FS()
            Case 1
                Export_ERP()
            Case 2
                Export_Plant_Customer(True, ceAll.Checked)
            Case 3
                Export_ERP_Product_Data()
            Case 4
                Export_ERP_Sales_Order_Data()
            Case 5
                Export_ERP_Stock_Data()
            Case 6
                Export_FIN_Related()

        End Select
    End Sub

    ''' <summary>
    ''' Builds the pipe-delimited FIN invoice file from the first table the service returns.
    ''' </summary>
    Private Sub Export_FS()

        Cursor.Current = Cursors.WaitCursor
        Dim DS As New DataSet("DS")
        Dim OdDat As Date = CDate(deOdDatum.EditValue)
        Dim DoDat As Date = CDate(deDoDatum.EditValue)
        Dim Message As String = ""

        ' A fresh client is created for each export and configured before the call: user name and
        ' password come from the global auto-login values, and the address is resolved by service
        ' name, replacing the endpoint the client was constructed with.
        Dim ws As New CloudRMServisi5Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))


        Try
            ' Message is read back after the call; a non-blank value counts as failure, so the
            ' cursor is reset and no file is produced.
            DS = ws.Export_BrineDor_FS(gFirmaGUID, OdDat, DoDat, txtFEC.Text, Message)
            ' Close comes before the Message check, so the client is also closed on the message
            ' path.
            ws.Close()
            If Not String.IsNullOrWhiteSpace(Message) Then
                Cursor.Current = Cursors.Default
                ErrorMessage(Message)
                Exit Sub
            End If
        Catch ex As Exception
            ' On any exception the channel is aborted rather than closed, because Close on a
            ' faulted channel can itself throw; the full exception text is then shown.
            ws.Abort()
            Cursor.Current = Cursors.Default
            ErrorMessage(ex.ToString)
            Exit Sub
        End Try


        ' Only table 0 is written, with "|" as the delimiter; the dataset is disposed once the
        ' text exists because nothing later reads it.
        Dim FileContentAsString As String = Export_DT_CSV_DLM(DS.Tables(0), False, "|")
        DS.Dispose()

        ' Encoding.UTF8.GetBytes adds no byte-order mark, so the saved file starts directly with
        ' data.
        Dim Content As Byte() = Encoding.UTF8.GetBytes(FileContentAsString)
        ' The suggested name is the code, the To date as digits and a fixed suffix; code "ABC"
        ' gives "ABC_", then the date digits, then "_FIN_Invoices.txt".
        Dim FileName As String = txtFEC.Text & "_" & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & "_FIN_Invoices.txt"

        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Title = "Save TXT File"
        SaveFileDialog.FilterIndex = 0
        SaveFileDialog.DefaultExt = "txt"
        SaveFileDialog.Filter = "TXT Files (*.txt)|*.txt"
        SaveFileDialog.AddExtension = True
        SaveFileDialog.OverwritePrompt = True
        ' Path.GetFileName keeps only the part after the last path separator, so a code containing
        ' "\" or "/" shortens the suggested name.
        SaveFileDialog.FileName = Path.GetFileName(FileName)
        ' Cancelling the dialog writes nothing; OverwritePrompt makes the dialog ask before
        ' replacing an existing file.
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                ' Every exception from the write leads to the same fixed message that the file is
                ' already open and cannot be saved; the write is not retried.
                File.WriteAllBytes(SaveFileDialog.FileName, Content)
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        ' Reached on both the saved and the cancelled path, so the wait cursor does not outlast
        ' the dialog.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same flow as the FIN invoice export, but calls the ERP invoice method and suggests a
    ''' pipe-delimited "_ERP_Invoices.txt" file.
    ''' </summary>
    Private Sub Export_ERP()

        Cursor.Current = Cursors.WaitCursor
        Dim DS As New DataSet("DS")
        Dim OdDat As Date = CDate(deOdDatum.EditValue)
        Dim DoDat As Date = CDate(deDoDatum.EditValue)
        Dim Message As String = ""

        Dim ws As New CloudRMServisi5Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))


        Try
            DS = ws.Export_BrineDor_ERP(gFirmaGUID, OdDat, DoDat, txtFEC.Text, Message)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(Message) Then
                Cursor.Current = Cursors.Default
                ' A non-blank Message here goes to MyNotePad instead of ErrorMessage, as in the
                ' product, sales order and stock exports.
                MyNotePad(Message)
                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ErrorMessage(ex.ToString)
            Exit Sub
        End Try


        Dim FileContentAsString As String = Export_DT_CSV_DLM(DS.Tables(0), False, "|")
        DS.Dispose()

        Dim Content As Byte() = Encoding.UTF8.GetBytes(FileContentAsString)
        Dim FileName As String = txtFEC.Text & "_" & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & "_ERP_Invoices.txt"

        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Title = "Save TXT File"
        SaveFileDialog.FilterIndex = 0
        SaveFileDialog.DefaultExt = "txt"
        SaveFileDialog.Filter = "TXT Files (*.txt)|*.txt"
        SaveFileDialog.AddExtension = True
        SaveFileDialog.OverwritePrompt = True
        SaveFileDialog.FileName = Path.GetFileName(FileName)
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                File.WriteAllBytes(SaveFileDialog.FileName, Content)
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Produces the plant and customer file; isExdended and isAll are only forwarded to the service
    ''' and are used nowhere else in this method.
    ''' </summary>
    Private Sub Export_Plant_Customer(isExdended As Boolean, isAll As Boolean)

        Cursor.Current = Cursors.WaitCursor
        Dim DS As New DataSet("DS")
        Dim OdDat As Date = CDate(deOdDatum.EditValue)
        Dim DoDat As Date = CDate(deDoDatum.EditValue)
        Dim Message As String = ""
        Dim ws As New CloudRMServisi5Client()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))

        Try
            DS = ws.Export_BrineDor_Plant_Customer(gFirmaGUID, OdDat, DoDat, txtFEC.Text, isExdended, isAll, Message)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(Message) Then
                Cursor.Current = Cursors.Default
                ErrorMessage(Message)
                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ErrorMessage(ex.ToString)
            Exit Sub
        End Try

        ' This file uses ";" as the delimiter, unlike the "|" of the two invoice exports.
        Dim FileContentAsString As String = Export_DT_CSV_DLM(DS.Tables(0), False, ";")
        DS.Dispose()

        Dim Content As Byte() = Encoding.UTF8.GetBytes(FileContentAsString)
        ' The name puts "_PlantCust_" between the code and the date digits and ends in .utf,
        ' matching the dialog filter, so code "ABC" starts the name with "ABC_PlantCust_".
        Dim FileName As String = txtFEC.Text & "_PlantCust_" & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & ".utf"

        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Title = "Save UTF File"
        SaveFileDialog.FilterIndex = 0
        SaveFileDialog.DefaultExt = "txt"
        SaveFileDialog.Filter = "UTF Files (*.utf)|*.utf"
        SaveFileDialog.AddExtension = True
        SaveFileDialog.OverwritePrompt = True
        SaveFileDialog.FileName = Path.GetFileName(FileName)
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                File.WriteAllBytes(SaveFileDialog.FileName, Content)
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If

        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Produces a semicolon-delimited plant customer location file named with "_PlantCustLoc_" and
    ''' a .txt extension; unlike the plant and customer export, its service call takes no extended
    ''' or all flags.
    ''' </summary>
    Private Sub Export_Plan_Customer_Locations()

        Cursor.Current = Cursors.WaitCursor
        Dim DS As New DataSet("DS")
        Dim OdDat As Date = CDate(deOdDatum.EditValue)
        Dim DoDat As Date = CDate(deDoDatum.EditValue)
        Dim Message As String = ""

        Dim ws As New CloudRMServisi5Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))


        Try
            DS = ws.Export_BrineDor_Plant_Customer_Location(gFirmaGUID, OdDat, DoDat, txtFEC.Text, Message)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(Message) Then
                Cursor.Current = Cursors.Default
                ErrorMessage(Message)
                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ErrorMessage(ex.ToString)
            Exit Sub
        End Try


        Dim FileContentAsString As String = Export_DT_CSV_DLM(DS.Tables(0), False, ";")
        DS.Dispose()

        Dim Content As Byte() = Encoding.UTF8.GetBytes(FileContentAsString)
        Dim FileName As String = txtFEC.Text & "_PlantCustLoc_" & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & ".txt"

        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Title = "Save TXT File"
        SaveFileDialog.FilterIndex = 0
        SaveFileDialog.DefaultExt = "txt"
        SaveFileDialog.Filter = "TXT Files (*.txt)|*.txt"
        SaveFileDialog.AddExtension = True
        SaveFileDialog.OverwritePrompt = True
        SaveFileDialog.FileName = Path.GetFileName(FileName)
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                File.WriteAllBytes(SaveFileDialog.FileName, Content)
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Wraps the product rows in a tab-separated header line and trailer line, instead of writing
    ''' the bare table.
    ''' </summary>
    Private Sub Export_ERP_Product_Data()

        Cursor.Current = Cursors.WaitCursor
        Dim DS As New DataSet("DS")
        Dim OdDat As Date = CDate(deOdDatum.EditValue)
        Dim DoDat As Date = CDate(deDoDatum.EditValue)
        Dim Message As String = ""

        Dim ws As New CloudRMServisi5Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))


        Try
            DS = ws.Export_BrineDor_ERP_Product_Data(gFirmaGUID, OdDat, DoDat, txtFEC.Text, Message)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(Message) Then
                Cursor.Current = Cursors.Default
                MyNotePad(Message)
                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ErrorMessage(ex.ToString)
            Exit Sub
        End Try

        ' The name gets the fixed "1PWD_" prefix, and its extension-free form is reused as the
        ' second header field, so the header matches the suggested file name.
        Dim FileName As String = "1PWD_" & txtFEC.Text & "_" & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & "_ERP_Product.csv"
        Dim FileContentAsString As String = ""
        ' Header fields are record type "1", the base name, the To date digits and a constant "1",
        ' followed by a mode flag.
        FileContentAsString = "1" & vbTab & Path.GetFileNameWithoutExtension(FileName) & vbTab & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & vbTab & "1"
        ' The flag is "D" only when both dates are equal, time parts included, because Date
        ' equality compares the full value; any other range gives "S".
        If OdDat = DoDat Then
            FileContentAsString = FileContentAsString & vbTab & "D" & vbCrLf
        Else
            FileContentAsString = FileContentAsString & vbTab & "S" & vbCrLf
        End If
        ' The header line ends in vbCrLf, so the tab-separated rows begin on their own line.
        FileContentAsString = FileContentAsString & Export_DT_CSV_DLM(DS.Tables(0), False, vbTab)
        ' The trailer is record type "3" with the row count plus two, read before DS is disposed;
        ' 10 product rows give "3", a tab, then "12".
        FileContentAsString = FileContentAsString & "3" & vbTab & (DS.Tables(0).Rows.Count + 2).ToString & vbCrLf

        DS.Dispose()

        Dim Content As Byte() = Encoding.UTF8.GetBytes(FileContentAsString)

        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Title = "Save CSV File"
        SaveFileDialog.FilterIndex = 0
        SaveFileDialog.DefaultExt = "csv"
        SaveFileDialog.Filter = "CSV Files (*.csv)|*.csv"
        SaveFileDialog.AddExtension = True
        SaveFileDialog.OverwritePrompt = True
        SaveFileDialog.FileName = Path.GetFileName(FileName)
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                File.WriteAllBytes(SaveFileDialog.FileName, Content)
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Uses the same header as the product export, but the body is two tables written back to back,
    ''' table 0 first.
    ''' </summary>
    Private Sub Export_ERP_Sales_Order_Data()

        Cursor.Current = Cursors.WaitCursor
        Dim DS As New DataSet("DS")
        Dim OdDat As Date = CDate(deOdDatum.EditValue)
        Dim DoDat As Date = CDate(deDoDatum.EditValue)
        Dim Message As String = ""

        Dim ws As New CloudRMServisi5Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))


        Try
            DS = ws.Export_BrineDor_ERP_Sales_Order_Data(gFirmaGUID, OdDat, DoDat, txtFEC.Text, Message)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(Message) Then
                Cursor.Current = Cursors.Default
                MyNotePad(Message)
                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ErrorMessage(ex.ToString)
            Exit Sub
        End Try

        Dim FileName As String = "1PWD_" & txtFEC.Text & "_" & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & "_ERP_Sales_Order.csv"
        Dim FileContentAsString As String = ""
        FileContentAsString = "1" & vbTab & Path.GetFileNameWithoutExtension(FileName) & vbTab & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & vbTab & "1"
        If OdDat = DoDat Then
            FileContentAsString = FileContentAsString & vbTab & "D" & vbCrLf
        Else
            FileContentAsString = FileContentAsString & vbTab & "S" & vbCrLf
        End If
        FileContentAsString = FileContentAsString & Export_DT_CSV_DLM(DS.Tables(0), False, vbTab)
        FileContentAsString = FileContentAsString & Export_DT_CSV_DLM(DS.Tables(1), False, vbTab)
        ' The trailer uses record type "4" and adds both tables' row counts plus two; 5 rows in
        ' table 0 and 7 in table 1 give "14". The service result must hold at least two tables for
        ' Tables(1) to be indexed.
        FileContentAsString = FileContentAsString & "4" & vbTab & (DS.Tables(0).Rows.Count + DS.Tables(1).Rows.Count + 2).ToString & vbCrLf

        DS.Dispose()

        Dim Content As Byte() = Encoding.UTF8.GetBytes(FileContentAsString)

        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Title = "Save CSV File"
        SaveFileDialog.FilterIndex = 0
        SaveFileDialog.DefaultExt = "csv"
        SaveFileDialog.Filter = "CSV Files (*.csv)|*.csv"
        SaveFileDialog.AddExtension = True
        SaveFileDialog.OverwritePrompt = True
        SaveFileDialog.FileName = Path.GetFileName(FileName)
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                File.WriteAllBytes(SaveFileDialog.FileName, Content)
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Stock export with the same header and trailer scheme as the product export, plus one extra
    ''' header field.
    ''' </summary>
    Private Sub Export_ERP_Stock_Data()

        Cursor.Current = Cursors.WaitCursor
        Dim DS As New DataSet("DS")
        Dim OdDat As Date = CDate(deOdDatum.EditValue)
        Dim DoDat As Date = CDate(deDoDatum.EditValue)
        Dim Message As String = ""

        Dim ws As New CloudRMServisi5Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))


        Try
            DS = ws.Export_BrineDor_ERP_Stock_Data(gFirmaGUID, OdDat, DoDat, txtFEC.Text, Message)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(Message) Then
                Cursor.Current = Cursors.Default
                MyNotePad(Message)
                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ErrorMessage(ex.ToString)
            Exit Sub
        End Try

        Dim FileName As String = "1PWD_" & txtFEC.Text & "_" & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & "_ERP_Stock.csv"
        Dim FileContentAsString As String = ""
        ' A constant "D" sits between the base name and the date, so this header has six fields
        ' where the product and sales order headers have five.
        FileContentAsString = "1" & vbTab & Path.GetFileNameWithoutExtension(FileName) & vbTab & "D" & vbTab & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & vbTab & "1"
        If OdDat = DoDat Then
            FileContentAsString = FileContentAsString & vbTab & "D" & vbCrLf
        Else
            FileContentAsString = FileContentAsString & vbTab & "S" & vbCrLf
        End If
        FileContentAsString = FileContentAsString & Export_DT_CSV_DLM(DS.Tables(0), False, vbTab)
        ' The trailer follows the product rule: record type "3" and the row count plus two, so 4
        ' stock rows give "6".
        FileContentAsString = FileContentAsString & "3" & vbTab & (DS.Tables(0).Rows.Count + 2).ToString & vbCrLf

        DS.Dispose()

        Dim Content As Byte() = Encoding.UTF8.GetBytes(FileContentAsString)

        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Title = "Save CSV File"
        SaveFileDialog.FilterIndex = 0
        SaveFileDialog.DefaultExt = "csv"
        SaveFileDialog.Filter = "CSV Files (*.csv)|*.csv"
        SaveFileDialog.AddExtension = True
        SaveFileDialog.OverwritePrompt = True
        SaveFileDialog.FileName = Path.GetFileName(FileName)
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                File.WriteAllBytes(SaveFileDialog.FileName, Content)
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Semicolon-delimited FIN related export, suggested as the code, the date digits and
    ''' "_FIN_Related.txt".
    ''' </summary>
    Private Sub Export_FIN_Related()

        Cursor.Current = Cursors.WaitCursor
        Dim DS As New DataSet("DS")
        Dim OdDat As Date = CDate(deOdDatum.EditValue)
        Dim DoDat As Date = CDate(deDoDatum.EditValue)
        Dim Message As String = ""

        Dim ws As New CloudRMServisi5Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))


        Try
            ' As in the other exports, the code passed here is the cleaned value written back into
            ' txtFEC by the export button.
            DS = ws.Export_BrineDor_FIN_Related(gFirmaGUID, OdDat, DoDat, txtFEC.Text, Message)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(Message) Then
                Cursor.Current = Cursors.Default
                ErrorMessage(Message)
                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ErrorMessage(ex.ToString)
            Exit Sub
        End Try


        Dim FileContentAsString As String = Export_DT_CSV_DLM(DS.Tables(0), False, ";")
        DS.Dispose()

        Dim Content As Byte() = Encoding.UTF8.GetBytes(FileContentAsString)
        Dim FileName As String = txtFEC.Text & "_" & PripremiFileNameDatum(CDate(deDoDatum.EditValue)) & "_FIN_Related.txt"

        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Title = "Save TXT File"
        SaveFileDialog.FilterIndex = 0
        SaveFileDialog.DefaultExt = "txt"
        SaveFileDialog.Filter = "TXT Files (*.txt)|*.txt"
        SaveFileDialog.AddExtension = True
        SaveFileDialog.OverwritePrompt = True
        SaveFileDialog.FileName = Path.GetFileName(FileName)
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                File.WriteAllBytes(SaveFileDialog.FileName, Content)
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox("Datoteka je već otvorena. Snimanje nije moguće")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Formats a date as the year, a two-digit month and a two-digit day with no separators; month
    ''' 3 and day 7 become "03" and "07", so the result is the year followed by "0307".
    ''' </summary>
    Private Function PripremiFileNameDatum(Datum As Date) As String
        ' The year is not padded, so a year below 1000 would give fewer than eight digits in
        ' total.
        Dim Godina As String = Year(Datum)
        Dim Mjesec As String = Month(Datum).ToString.PadLeft(2, "0"c)
        Dim Dan As String = DateAndTime.Day(Datum).ToString.PadLeft(2, "0"c)
        Return Godina & Mjesec & Dan
    End Function

End Class
