''' <summary>
''' Posts one date's hotel journal into a financial order through the CloudHotel service, with the
''' order type and number set on this form. On load it fills captions, loads the order-type lookup
''' and preselects defVN, sets the order date to myDatum, then applies defNalog. Choosing an order
''' type fetches its last order number, and editing the number proposes that order's date. Creating
''' calls Zurnal_Knjizi; only when the service returns an empty string does the form close and
''' invoke myCallback.
''' </summary>
Public Class HotelZurnalKnjizi
    Friend myDatum As Date
    Friend myCallback As RefreshDelegat = Nothing
    Friend defVN As String = ""
    Friend defNalog As String = ""
    ''' <summary>
    ''' Blocks LookUpVN_Validating during load, so preselecting defVN does not replace the order
    ''' number.
    ''' </summary>
    Dim isLoading As Boolean = True
    ''' <summary>
    ''' Text of the order number when it got focus, compared on Validated to detect a real edit.
    ''' </summary>
    Dim oldBrojNaloga As String = ""

    Private Sub HotelZurnalKnjizi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()

        PopulateLookupVN()

        deDatumNaloga.EditValue = myDatum
        isLoading = False

        ' defNalog - ako je poslan iz baze ili direktno iz form-a
        If defNalog <> "" Then
            txtBrojNaloga.Text = defNalog
        End If

    End Sub

    Private Sub Resursi()
        Me.Text = LR(2652, -1) & " " & LR(1230, -1) & " - " & gHotel_ObjekatNaziv & " - " & FormatDateTime(myDatum, DateFormat.ShortDate)
        btnKreirajNalog.Text = LR(457, 0)
        btnIzlaz.Text = LR(56, 1)
        lblVN.Text = LR(171, -1)
        lblBrojNaloga.Text = LR(455, -1)
        lblDatumNaloga.Text = LR(443, -1)
        GCFinNalog.Text = LR(2130, -1)
        cbSaPrenosomuGK.Text = LR(856, -1)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnKreirajNalog_Click(sender As Object, e As EventArgs) Handles btnKreirajNalog.Click
        Kreiraj()
    End Sub

    Private Sub PopulateLookupVN()
        ' The lookup binds to the "VM" and "DM" columns of this source, set just below.
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(True, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"

        Dim col As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        col = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489, -1), 100)
        LookUpVN.Properties.Columns.Add(col)

        If defVN <> "" Then
            LookUpVN.EditValue = defVN
        End If

    End Sub

    Private Sub LookUpVN_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles LookUpVN.Validating
        ' update BrojNaloga
        If isLoading Then Exit Sub
        If LookUpVN.EditValue Is Nothing Then Exit Sub

        ' Replaces whatever number is typed, whenever the lookup validates with a value, even an
        ' unchanged one.
        txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(CStr(LookUpVN.EditValue))
    End Sub

    Private Sub txtBrojNaloga_Validated(sender As Object, e As EventArgs) Handles txtBrojNaloga.Validated
        Dim brojNalogaEdit As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        If Not String.IsNullOrEmpty(brojNalogaEdit.Text) Then
            If oldBrojNaloga <> brojNalogaEdit.Text Then
                ' The date is re-proposed only for a changed, non-empty number: editing "15" to
                ' "16" triggers it, retyping "15" does not.
                Me.PredloziDatumNaloga()
            End If
        End If
    End Sub

    Private Sub PredloziDatumNaloga()

        deDatumNaloga.EditValue = classGKSingle.GetNalogDatum(CStr(LookUpVN.EditValue), CStr(txtBrojNaloga.EditValue), gUserGodina, #1/1/1905#)
    End Sub

    Private Sub txtBrojNaloga_GotFocus(sender As Object, e As EventArgs) Handles txtBrojNaloga.GotFocus
        oldBrojNaloga = txtBrojNaloga.Text
        ' sender is typed Object, so SelectAll is resolved at run time.
        sender.SelectAll()
    End Sub

    Private Sub Kreiraj()
        Dim sError As String
        sError = ""

        ' A new client per attempt; it is closed on success and aborted when an exception is
        ' caught.
        Dim clientBL As New CloudHotel.CloudHotelClient

        ' podešavanje podataka za potpisivanje (credentials) 
        clientBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clientBL.ClientCredentials.UserName.Password = gAutoLoginPassword
        clientBL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            sError = clientBL.Zurnal_Knjizi(gFirmaGUID, gHotel_ObjekatID, Me.myDatum, CInt(gHotel_SkladisteID), CInt(gHotel_SkladisteMiniID), CStr(LookUpVN.EditValue), Me.txtBrojNaloga.Text, CDate(deDatumNaloga.EditValue))

            clientBL.Close()

            ' A non-empty result is the service's error text, and the form stays open for
            ' correction.
            If sError <> "" Then
                WarningMessage(sError)
                Exit Sub
            End If

        Catch communicationEx As Net.WebException
            clientBL.Abort()
            GlobalServiceMessage("HotelZurnalKnjizi-Kreiraj", communicationEx.ToString)
            Exit Sub

        Catch ex As Exception
            clientBL.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        ' The form closes first, and the parent's refresh callback runs after a successful posting
        ' only.
        Me.Close()

        ' "callback" procedura za refresh grida u roditeljskoj formi, u slučaju uspešno kreiranog naloga
        If myCallback IsNot Nothing Then myCallback.Invoke()

    End Sub

End Class
