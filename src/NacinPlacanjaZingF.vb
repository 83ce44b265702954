' Edits and stores the ZING connection settings (server, username, numeric PIN, POS QR flag), and
' offers a PIN change and a POS QR printout. On load, the settings are read from POSZing.xml in
' the firm's folder into the controls and shared globals. When that file is absent, defaults are
' filled in and the PIN-change and QR buttons are disabled. The visibility of GCPromjenaPIN
' decides the mode: btnPromjenaPIN_Click shows it, and btnSnimi_Click and btnIzlaz_Click act
' differently while it is shown. The PIN-change and QR actions log in through classZING only when
' no token is held yet.
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Public Class NacinPlacanjaZingF


    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        ' While the PIN-change panel is open, Exit only leaves that mode and restores the buttons
        ' hidden by btnPromjenaPIN_Click; the form closes only from normal mode.
        If Not GCPromjenaPIN.Visible Then
            Me.Close()
            Exit Sub
        End If
        btnPromjenaPIN.Visible = True
        GCPromjenaPIN.Visible = False
        btnGenerisiPOSQR.Visible = True

    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Dim sPoruka As String = ""
        Dim objKontrola As Control = Nothing

        ' Normal mode saves the settings, while PIN-change mode sends old and new PIN to the
        ' server first.
        If Not GCPromjenaPIN.Visible Then

            ' Empty fields are gathered into one message with the header added once, and
            ' objKontrola keeps the first failing control; e.g. server filled, username and PIN
            ' blank gives header, " - " username label, " - " PIN label, and focus goes to
            ' txtKorisnickoIme.
            If String.IsNullOrWhiteSpace(txtServer.Text) Then
                sPoruka = LR(176, -1) & vbNewLine
                sPoruka = sPoruka + " - " & lblServer.Text & vbNewLine
                objKontrola = txtServer
            End If

            If String.IsNullOrWhiteSpace(txtKorisnickoIme.Text) Then
                If String.IsNullOrWhiteSpace(sPoruka) Then
                    sPoruka = LR(176, -1) & vbNewLine
                    objKontrola = txtKorisnickoIme
                End If
                sPoruka = sPoruka + " - " & lblKorisnickoIme.Text & vbNewLine
            End If

            If String.IsNullOrWhiteSpace(txtPIN.Text) Then
                If String.IsNullOrWhiteSpace(sPoruka) Then
                    sPoruka = LR(176, -1) & vbNewLine
                    objKontrola = txtPIN
                End If
                sPoruka = sPoruka + " - " & lblPIN.Text & vbNewLine
            End If

            If sPoruka <> "" Then
                WarningMessage(sPoruka & vbNewLine & LR(352, -1))
                objKontrola.Focus()
                Exit Sub
            End If

            Dim iPIN As Integer
            ' SnimiPostavke takes the PIN as an Integer, so a non-numeric PIN such as "12a4" is
            ' rejected here.
            If Not Integer.TryParse(txtPIN.Text, iPIN) Then
                WarningMessage(LR(176, -1) & vbNewLine & " - " & lblPIN.Text & vbNewLine & vbNewLine & LR(352, -1))
                txtPIN.Focus()
                Exit Sub
            End If

            Dim myZING As New classZING
            myZING.SnimiPostavke(txtServer.Text, txtKorisnickoIme.Text, iPIN, chkPOSQR.Checked)
            myZING.Dispose()

            ' The shared globals are refreshed only after the settings were written.
            zingSERVER = txtServer.Text
            zingUserName = txtKorisnickoIme.Text
            zingPIN = txtPIN.Text
            zingRadiPoPOSQR = chkPOSQR.Checked

            Me.Close()
        Else

            ' The old PIN is only checked for being empty, whereas the new PIN must parse as an
            ' Integer, which also rejects an empty value.
            If String.IsNullOrEmpty(txtStariPIN.Text) Then
                sPoruka = LR(176, -1) & vbNewLine
                sPoruka = sPoruka + " - " & lblStatiPIN.Text & vbNewLine
                objKontrola = txtStariPIN
            End If


            If Not Integer.TryParse(txtNoviPin.Text, 0) Then
                If String.IsNullOrWhiteSpace(sPoruka) Then
                    sPoruka = LR(176, -1) & vbNewLine
                    objKontrola = txtNoviPin
                End If
                sPoruka = sPoruka + " - " & lblNoviPIN.Text & vbNewLine
            End If

            If sPoruka <> "" Then
                WarningMessage(sPoruka & vbNewLine & LR(352, -1))
                objKontrola.Focus()
                Exit Sub
            End If

            Dim myZING As New classZING
            Dim sOdgovor As String = ""

            ' LoginF runs only when no token is cached; any non-empty reply is treated as error
            ' text, and a connection failure is replaced by a clearer message.
            If String.IsNullOrEmpty(zingLoginVecImamToken) Then
                sOdgovor = myZING.LoginF()
                If Not String.IsNullOrEmpty(sOdgovor) Then
                    If sOdgovor.Contains("Unable to connect to the remote") Then
                        sOdgovor = "Greška kod prijave. Provjerite da li radi ZING server!"
                    End If
                    ErrorMessage(sOdgovor)
                    myZING.Dispose()
                    Exit Sub
                End If
            End If

            sOdgovor = myZING.PromjenaPINa(txtStariPIN.Text, txtNoviPin.Text)

            ' Success is recognised by a substring of the server reply; on success the new PIN
            ' becomes the current one and is saved together with the other fields.
            If sOdgovor.Contains("PIN uspješno") Then

                GCPromjenaPIN.Visible = False
                btnPromjenaPIN.Visible = True
                btnGenerisiPOSQR.Visible = True

                txtPIN.Text = txtNoviPin.Text

                myZING.SnimiPostavke(txtServer.Text, txtKorisnickoIme.Text, CInt(txtPIN.Text), chkPOSQR.Checked)

                zingSERVER = txtServer.Text
                zingUserName = txtKorisnickoIme.Text
                zingPIN = txtPIN.Text
                zingRadiPoPOSQR = chkPOSQR.Checked

            Else
                WarningMessage(sOdgovor)
            End If

            myZING.Dispose()
        End If

    End Sub

    Private Sub NacinPlacanjaZingF_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The path is gMyDocFolder joined directly with the firm GUID folder and file name.
        Dim fn As String = gMyDocFolder & gFirmaGUID & "\" & "POSZing.xml"

        If File.Exists(fn) Then
            Try
                Dim zingTable As New DataTable("ZING")
                zingTable.ReadXml(fn)
                ' Only the first row is read; a missing column or an empty table throws, and the
                ' empty Catch then leaves the controls partly filled.
                txtServer.Text = CStr(zingTable.Rows(0)("server"))
                txtKorisnickoIme.Text = CStr(zingTable.Rows(0)("username"))
                txtPIN.Text = CStr(zingTable.Rows(0)("pin"))
                chkPOSQR.Checked = CBool(zingTable.Rows(0)("posqr"))

                zingSERVER = txtServer.Text
                zingPIN = txtPIN.Text
                zingRadiPoPOSQR = chkPOSQR.Checked

            Catch ex As Exception

            End Try
        Else
            ' Without a settings file the default server is localhost:8910, and the PIN and QR
            ' buttons stay disabled while this form is open.
            txtServer.Text = "localhost" + ":" + "8910"
            txtPIN.Text = ""
            chkPOSQR.Checked = False
            btnPromjenaPIN.Enabled = False
            btnGenerisiPOSQR.Enabled = False
        End If

        btnSnimi.Text = LR(162, 0)
        btnIzlaz.Text = LR(15, 0)
        btnPromjenaPIN.Text = "Promjeni &PIN"
    End Sub

    Private Sub btnPromjenaPIN_Click(sender As Object, e As EventArgs) Handles btnPromjenaPIN.Click
        ' The old PIN is prefilled from the stored PIN, so the user usually only enters the new
        ' one.
        txtStariPIN.Text = txtPIN.Text
        GCPromjenaPIN.Visible = True
        btnPromjenaPIN.Visible = False
        btnGenerisiPOSQR.Visible = False

    End Sub

    Private Sub btnGenerisiPOSQR_Click(sender As Object, e As EventArgs) Handles btnGenerisiPOSQR.Click
        Dim myZING As New classZING
        Dim sOdgovor As String = ""
        If String.IsNullOrEmpty(zingLoginVecImamToken) Then
            sOdgovor = myZING.LoginF()
            If Not String.IsNullOrEmpty(sOdgovor) Then
                If sOdgovor.Contains("Unable to connect to the remote") Then
                    sOdgovor = "Greška kod prijave. Provjerite da li radi ZING server!"
                End If
                ErrorMessage(sOdgovor)
                myZING.Dispose()
                Exit Sub
            End If
        End If

        sOdgovor = myZING.GenerisiPOSQR()
        myZING.Dispose()
        ' A reply starting with "ERROR" is shown as a warning; any other reply is passed to
        ' ZingPOSQRReport as its content and opened in a ribbon preview.
        If sOdgovor.StartsWith("ERROR") Then
            WarningMessage(sOdgovor)
            Exit Sub
        End If


        Dim MyRep As New ZingPOSQRReport(sOdgovor)
        Dim ReportToolPrintTool As New ReportPrintTool(MyRep, False)
        ReportToolPrintTool.ShowRibbonPreview()

    End Sub
End Class
