' Fetches one month of payroll data from a remote service and writes it into a spreadsheet
' template shown in ExcelKontrola, then saves the result as an xlsx file. The user is expected to
' click in order: load the template, fill in data, then export. FillInData looks up the worksheets
' "Template" and "All WT" by name, so the loaded template must contain both. The window's size,
' location and start mode are stored per user and form name: they are restored in the constructor
' and saved when the form closes, including the close that follows an export.
Imports DevExpress.XtraEditors
Imports LineWin.modPomocneFunkcije
Imports System.ServiceModel

Imports DevExpress.Spreadsheet

Public Class GKNokiaPayrollForm
    ''' <summary>
    ''' Caption restored once filling ends, after the progress messages have temporarily replaced
    ''' it.
    ''' </summary>
    Dim myTitle As String = "Nokia Payroll SOX"

    Private Sub GKNokiaPayrollForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Text = myTitle
        ' Defaults to the current month and year; the month is unpadded (for example "3"), and
        ' padding happens only when the export file name is built.
        txtMonth.Text = DateAndTime.Month(Now).ToString
        txtYear.Text = DateAndTime.Year(Now).ToString
    End Sub

    ''' <summary>
    ''' Settings are loaded after InitializeComponent so the restored size and position override the
    ''' designer values.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()

    End Sub

    Private Sub GKNokiaPayrollForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Any failure while saving settings is swallowed, so closing the form is never blocked.
        Try
            SaveUserSettings()
        Catch
        End Try

    End Sub

    Private Sub LoadUserSettings()

        ' Keys have the form "UserID|FormName|Setting". If any key is missing or a value fails to
        ' convert, the remaining assignments are skipped. On a first run the form therefore keeps
        ' its designer defaults.
        Try
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2)
        Catch
        End Try

    End Sub

    Private Sub SaveUserSettings()

        ' A fresh settings object is built for each entry, and its key matches the one
        ' LoadUserSettings reads back.
        Dim klasaUserSettings As New classUserSettings(GetUser.UserID, Me.Name.ToString)

        klasaUserSettings.SettingName = "Size"
        klasaUserSettings.Value1 = Me.ClientSize.Width
        klasaUserSettings.Value2 = Me.ClientSize.Height

        GetUser.UserSettings.Save(klasaUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        klasaUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        klasaUserSettings.SettingName = "Location"
        klasaUserSettings.Value1 = Me.Location.X
        klasaUserSettings.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(klasaUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        klasaUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        klasaUserSettings.SettingName = "StartUp"
        ' StartUp is stored as 0, which is FormStartPosition.Manual, so the restored Location is
        ' honoured on the next open.
        klasaUserSettings.Value1 = 0
        klasaUserSettings.Value2 = 0
        GetUser.UserSettings.Save(klasaUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        SnimiExport()
    End Sub

    Private Sub btnFillInData_Click(sender As Object, e As EventArgs) Handles btnFillInData.Click
        FillInData()
    End Sub

    Private Sub btnLoadTemplate_Click(sender As Object, e As EventArgs) Handles btnLoadTemplate.Click
        LoadTemplate()
    End Sub

    Private Sub LoadTemplate()

        ExcelKontrola.LoadDocument()

    End Sub

    Private Sub SnimiExport()

        ' The month is left-padded to two digits: company code "AB" and month "3" give "PYVT_AB_"
        ' followed by the year text, then "03_1".
        ExcelKontrola.Options.Save.CurrentFileName = "PYVT_" & Me.txtCompanyCode.Text & "_" & Me.txtYear.Text & Me.txtMonth.Text.PadLeft(2, "0") & "_1"
        ExcelKontrola.Options.Save.DefaultFormat = DevExpress.Spreadsheet.DocumentFormat.Xlsx
        ExcelKontrola.SaveDocumentAs()

        ' Closing raises FormClosing, so the window settings are saved after every export.
        Me.Close()
    End Sub

    Private Sub FillInData()

        Dim myDs As New DataSet("DS")
        Dim myMessage As String = ""
        Dim myi As Integer = 0
        Dim myArr() As String
        ' Credentials come from the global auto-login values, and the endpoint address is resolved
        ' at run time from the service name.
        Dim myCloudAlati As New LineWin.CloudAlati.CloudAlatiClient
        myCloudAlati.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myCloudAlati.ClientCredentials.UserName.Password = gAutoLoginPassword
        myCloudAlati.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            ' CInt throws on non-numeric year or month text. That exception is caught below and
            ' reported like a service failure. A non-empty myMessage from the service stops the
            ' fill before the sheet is touched.
            myDs = myCloudAlati.NOKIA_Payroll(gFirmaGUID, CInt(txtYear.Text), CInt(txtMonth.Text), myMessage)
            myCloudAlati.Close()

            If Not myMessage = "" Then

                WarningMessage(myMessage)
                Exit Sub

            End If

        Catch eX As Exception

            ' Abort rather than Close, because a WCF channel that has faulted cannot be closed
            ' cleanly.
            myCloudAlati.Abort()
            Windows.Forms.Cursor.Current = Cursors.Default
            GlobalServiceMessage("GKNokiaPayrollForm-Procesiraj", eX.ToString)
            Exit Sub

        End Try

        Dim Sheet As Worksheet

        Me.Text = "Processing Main Data..."
        'Filling Main Data
        Sheet = ExcelKontrola.Document.Worksheets("Template")
        Sheet.Cells("B2").Value = txtCountry.Text
        Sheet.Cells("B3").Value = txtMonth.Text
        Sheet.Cells("B4").Value = txtYear.Text
        Sheet.Cells("B8").Value = txtCompanyCode.Text
        Sheet.Cells("B9").Value = GetFirma.FirmaIme


        ' Only the first row of HeadCount and Totals is read, so each table must return at least
        ' one row. FormatNumber produces text, so these cells receive formatted strings rather
        ' than numbers.
        Sheet.Cells("B10").Value = NullToNula(myDs.Tables("HeadCount").Rows(0).Item("ICOUNT")).ToString
        Sheet.Cells("B12").Value = FormatNumber(NullToNula(myDs.Tables("Totals").Rows(0).Item("BRUTO")), 2)
        Sheet.Cells("B13").Value = FormatNumber(NullToNula(myDs.Tables("Totals").Rows(0).Item("NETO")), 2)
        ' Withholdings are derived as gross minus net; for example, BRUTO 1500 and NETO 1000 give
        ' 500.00.
        Sheet.Cells("B14").Value = FormatNumber(NullToNula(myDs.Tables("Totals").Rows(0).Item("BRUTO")) - NullToNula(myDs.Tables("Totals").Rows(0).Item("NETO")), 2)
        Sheet.Cells("B15").Value = FormatNumber(NullToNula(myDs.Tables("Totals").Rows(0).Item("PIO")), 2)
        Sheet.Cells("C12").Value = "BAM"
        Sheet.Cells("C13").Value = "BAM"
        Sheet.Cells("C14").Value = "BAM"
        Sheet.Cells("C15").Value = "BAM"

        'Filling Base 
        Me.Text = "Processing Base Salary..."
        ' Row index i goes to sheet row 5+i. The four sections sit side by side in separate column
        ' blocks (E–L, O–T, W–Z, AB–AG), all starting at row 5, so their lengths are independent.
        For myi = 0 To myDs.Tables("BaseSalary").Rows.Count - 1
            Sheet.Cells("E" & (5 + myi).ToString).Value = myDs.Tables("BaseSalary").Rows(myi).Item("P_TIPPARTNERA").ToString

            Try
                ' The name is split on spaces. "Ana Marić" gives F "Ana" and G "Marić", and any
                ' third word is dropped. A one-word name makes myArr(1) throw, and the catch
                ' writes the whole name into F, leaving G unset.
                myArr = myDs.Tables("BaseSalary").Rows(myi).Item("P_NAZIV").ToString.Split(" ")
                Sheet.Cells("F" & (5 + myi).ToString).Value = myArr(0).ToString
                Sheet.Cells("G" & (5 + myi).ToString).Value = myArr(1).ToString

            Catch

                Sheet.Cells("F" & (5 + myi).ToString).Value = NullToPrazno(myDs.Tables("BaseSalary").Rows(myi).Item("P_NAZIV"))
            End Try

            Sheet.Cells("H" & (5 + myi).ToString).Value = NullToPrazno(myDs.Tables("BaseSalary").Rows(myi).Item("P_OBRJED"))
            Sheet.Cells("I" & (5 + myi).ToString).Value = FormatNumber(NullToNula(myDs.Tables("BaseSalary").Rows(myi).Item("P_KOEFPLATE")), 2)
            Sheet.Cells("J" & (5 + myi).ToString).Value = FormatNumber(NullToNula(myDs.Tables("BaseSalary").Rows(myi).Item("PLS_BRUTO")), 2)
            Sheet.Cells("K" & (5 + myi).ToString).Value = FormatNumber(NullToNula(myDs.Tables("BaseSalary").Rows(myi).Item("PLS_NETO")), 2)
            Sheet.Cells("L" & (5 + myi).ToString).Value = "BAM"
        Next

        'Filling Starters 
        Me.Text = "Processing Starters..."
        For myi = 0 To myDs.Tables("Starters").Rows.Count - 1

            Sheet.Cells("O" & (5 + myi).ToString).Value = myDs.Tables("Starters").Rows(myi).Item("P_TIPPARTNERA").ToString

            Try
                ' Same first-name and last-name split as in the base salary block, written to
                ' columns P and Q.
                myArr = myDs.Tables("Starters").Rows(myi).Item("P_NAZIV").ToString.Split(" ")
                Sheet.Cells("P" & (5 + myi).ToString).Value = myArr(0).ToString
                Sheet.Cells("Q" & (5 + myi).ToString).Value = myArr(1).ToString

            Catch

                Sheet.Cells("P" & (5 + myi).ToString).Value = NullToPrazno(myDs.Tables("Starters").Rows(myi).Item("P_NAZIV"))
            End Try

            ' The start date is written as a short date string in the current culture's format.
            Sheet.Cells("R" & (5 + myi).ToString).Value = FormatDateTime(CDate(myDs.Tables("Starters").Rows(myi).Item("P_DOSAO")), DateFormat.ShortDate)
            Sheet.Cells("S" & (5 + myi).ToString).Value = FormatNumber(NullToNula(myDs.Tables("Starters").Rows(myi).Item("P_KOEFPLATE")), 2)
            Sheet.Cells("T" & (5 + myi).ToString).Value = "BAM"
        Next

        'Filling Main Leavers
        Me.Text = "Processing Main Leavers..."
        For myi = 0 To myDs.Tables("Leavers").Rows.Count - 1

            Sheet.Cells("W" & (5 + myi).ToString).Value = myDs.Tables("Leavers").Rows(myi).Item("P_TIPPARTNERA").ToString

            Try
                ' Same name split again, written to columns X and Y.
                myArr = myDs.Tables("Leavers").Rows(myi).Item("P_NAZIV").ToString.Split(" ")
                Sheet.Cells("X" & (5 + myi).ToString).Value = myArr(0).ToString
                Sheet.Cells("Y" & (5 + myi).ToString).Value = myArr(1).ToString

            Catch

                Sheet.Cells("X" & (5 + myi).ToString).Value = NullToPrazno(myDs.Tables("Leavers").Rows(myi).Item("P_NAZIV"))
            End Try

            ' The leaving date is written as a short date string.
            Sheet.Cells("Z" & (5 + myi).ToString).Value = FormatDateTime(CDate(myDs.Tables("Leavers").Rows(myi).Item("P_OTISAO")), DateFormat.ShortDate)
        Next

        Me.Text = "Processing Gross Monthly..."
        For myi = 0 To myDs.Tables("GrossMonthly").Rows.Count - 1

            Sheet.Cells("AB" & (5 + myi).ToString).Value = myDs.Tables("GrossMonthly").Rows(myi).Item("PLOS_VEZA").ToString
            Sheet.Cells("AC" & (5 + myi).ToString).Value = myDs.Tables("GrossMonthly").Rows(myi).Item("PLOS_NAZIV").ToString
            Sheet.Cells("AD" & (5 + myi).ToString).Value = FormatNumber(NullToNula(myDs.Tables("GrossMonthly").Rows(myi).Item("IZNOS")), 2)
            Sheet.Cells("AE" & (5 + myi).ToString).Value = FormatNumber(NullToNula(myDs.Tables("GrossMonthly").Rows(myi).Item("PRET")), 2)
            Sheet.Cells("AG" & (5 + myi).ToString).Value = "BAM"

        Next

        'Filling All WT

        Sheet = ExcelKontrola.Document.Worksheets("All WT")

        ' Making "All WT" the active worksheet brings it into view while its rows are filled.
        ExcelKontrola.Document.Worksheets.ActiveWorksheet = Sheet

        Me.Text = "Processing All WT..."
        Sheet.Cells("B4").Value = txtCountry.Text
        Sheet.Cells("B5").Value = txtMonth.Text
        Sheet.Cells("B6").Value = txtYear.Text


        Dim myBr As Integer
        ' myBr is the last row index, so the caption shows 1-based progress; with 120 rows, the
        ' first step reads "1/120".
        myBr = myDs.Tables("AllWT").Rows.Count - 1

        For myi = 0 To myBr
            Me.Text = "Processing All WT..." & (myi + 1).ToString & "/" & (myBr + 1).ToString
            ' On this sheet data starts at row 3 (row 3+i), not row 5 as on "Template".
            Sheet.Cells("D" & (3 + myi).ToString).Value = myDs.Tables("AllWT").Rows(myi).Item("P_TIPPARTNERA").ToString

            Try
                ' Same name split, written to columns E and F.
                myArr = myDs.Tables("AllWT").Rows(myi).Item("P_NAZIV").ToString.Split(" ")
                Sheet.Cells("E" & (3 + myi).ToString).Value = myArr(0).ToString
                Sheet.Cells("F" & (3 + myi).ToString).Value = myArr(1).ToString

            Catch
                Sheet.Cells("E" & (3 + myi).ToString).Value = NullToPrazno(myDs.Tables("AllWT").Rows(myi).Item("P_NAZIV"))
            End Try

            Sheet.Cells("G" & (3 + myi).ToString).Value = NullToPrazno(myDs.Tables("AllWT").Rows(myi).Item("P_OBRJED"))
            Sheet.Cells("H" & (3 + myi).ToString).Value = NullToPrazno(myDs.Tables("AllWT").Rows(myi).Item("PLOS_VEZA"))
            Sheet.Cells("I" & (3 + myi).ToString).Value = NullToPrazno(myDs.Tables("AllWT").Rows(myi).Item("PLOS_NAZIV"))
            Sheet.Cells("J" & (3 + myi).ToString).Value = FormatNumber(NullToNula(myDs.Tables("AllWT").Rows(myi).Item("IZNOS")), 2)
            Sheet.Cells("K" & (3 + myi).ToString).Value = "BAM"
        Next

        Me.Text = myTitle
        ' The final message tells the user that filling has finished and that the workbook should
        ' now be saved through the export step, which is the only code path that writes the file.
        MsgBox("Popunjavanje Excel datoteke završeno. Sada snimite Excel na 7.Export")

    End Sub

End Class
