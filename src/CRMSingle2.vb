' Shows one CRM record, chosen by myID, that it loads from the CloudAlati service, and lets the
' user change its status and reply. The caller sets myTip, myID, myPartner and SetCallBack before
' the form opens, because Load reads them. Load sets the captions, fills both lookups and then
' calls LoadFields. LoadFields fills the controls from the first returned table and builds a
' history text from the second. Snimi checks the required fields, sends the status and reply back,
' then reports myID through the callback and closes the form.
Imports System.ServiceModel

Public Class CRMSingle2

    ''' <summary>
    ''' The chosen value is passed to CRM_GetVrstaDS, so it decides which vrsta entries the lookup
    ''' offers.
    ''' </summary>
    Enum enTip As Short
        Korespodencija = 0
        Sastanci = 1
        Zadaci = 2
        Dokumenti = 3
        Kampanje = 4
        Proizvodi = 5
        Zabiljeske = 6
    End Enum

    Friend myTip As enTip
    Friend myID As Integer = 0
    Friend myPartner As String = ""
    Friend myOtacID As Integer = 0

    ''' <summary>
    ''' LoadFields overwrites this with CRM_USERID from the loaded row.
    ''' </summary>
    Friend myUserID As Guid = Nothing
    Friend mySerBr As String = ""

    Private myLoading As Boolean = True

    ''' <summary>
    ''' The lookups are bound before LoadFields so that its EditValue assignments can find matching
    ''' rows. The myPartner value written here is replaced if the service returns a row.
    ''' </summary>
    Private Sub CRMSingle2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        myLoading = False

        txtPartner.Text = myPartner

        myLoading = True

        Resursi()

        PopulateCBOVrsta()
        PopulateCBOStatus()

        LoadFields()

        myLoading = False

        txtOdgovor.Focus()

    End Sub

    ''' <summary>
    ''' Captions come from LR lookups. The name labels are cleared here and filled by LoadFields.
    ''' </summary>
    Private Sub Resursi()

        Me.Text = LR(158) & " " & LR(2821)

        btnSnimi.Text = LR(162)
        btnIzlaz.Text = LR(15)

        GBOsnovno.Text = LR(281)
        lblVrsta.Text = LR(350) & ":"
        lblPartner.Text = LR(452) & ":"
        lblArtikal.Text = LR(346) & ":"
        lblSerBr.Text = LR(1273) & ":"

        lblDatum.Text = LR(261) & ":"
        lblUser.Text = LR(1226) & ":"
        lblStatus.Text = LR(462) & ":"

        lblNapomena.Text = LR(260) & ":"
        lblOdgovor.Text = "Odgovor" & ":"

        lblOstali.Text = LR(714) & ":"

        lbnPartner.Text = ""
        lbnArtikal.Text = ""
    End Sub
    ''' <summary>
    ''' ItemIndex 0 preselects the first status until LoadFields sets the stored one.
    ''' </summary>
    Private Sub PopulateCBOStatus()

        cboStatus.Properties.DataSource = classCRM.GetStatusDT()
        cboStatus.Properties.ValueMember = "ID"
        cboStatus.Properties.DisplayMember = "NAZIV"
        Dim Column1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAZIV", "NAZIV", 100)
        cboStatus.Properties.Columns.Add(Column1)
        cboStatus.ItemIndex = 0

    End Sub

    Private Sub PopulateCBOVrsta()

        cboVrsta.Properties.DataSource = classCRM.CRM_GetVrstaDS(myTip)
        cboVrsta.Properties.ValueMember = "VR_ID"
        cboVrsta.Properties.DisplayMember = "VR_NAZIV"
        Dim Column1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("VR_NAZIV", "VR_NAZIV", 100)
        cboVrsta.Properties.Columns.Add(Column1)
        cboVrsta.ItemIndex = 0

    End Sub

    ''' <summary>
    ''' Errors arrive in two ways. A non-empty strError shows a warning and leaves the controls
    ''' unfilled. An exception aborts the channel instead of closing it.
    ''' </summary>
    Private Sub LoadFields()

        Dim ds As New DataSet
        Dim strError As String = ""

        Dim CA As New CloudAlati.CloudAlatiClient
        CA.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CA.ClientCredentials.UserName.Password = gAutoLoginPassword
        CA.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try
            ds = CA.CRM_LoadFields2(gFirmaGUID, Me.myID, GetUser.UserID, strError)

            If strError <> "" Then
                WarningMessage("Service: " & strError)
                CA.Close()
                Exit Sub
            End If

            CA.Close()

        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
            CA.Abort()
            Exit Sub
        End Try

        Dim i As Integer
        ' With no rows the controls keep their defaults. With several rows, the text fields end up
        ' showing the last row.
        For i = 0 To ds.Tables(0).Rows.Count - 1

            cboVrsta.EditValue = ds.Tables(0).Rows(0)("CRM_VR_ID")
            cboStatus.EditValue = ds.Tables(0).Rows(0)("CRM_STATUS").ToString

            txtPartner.Text = ds.Tables(0).Rows(i)("CRM_PARTNER")
            txtArtikal.Text = ds.Tables(0).Rows(i)("CRM_SIFRA")
            txtSerBr.Text = ds.Tables(0).Rows(i)("CRM_SERBR")
            txtDatum.Text = FormatDateTime(ds.Tables(0).Rows(i)("CRM_DATUM"), DateFormat.ShortDate)
            ' Both name parts are looked up in mColUsers, keyed by the user id as a string.
            txtUser.Text = mColUsers(ds.Tables(0).Rows(i)("CRM_USERID").ToString).Ime & " " & mColUsers(ds.Tables(0).Rows(i)("CRM_USERID").ToString).Prezime

            txtNapomena.Text = NullToPrazno(ds.Tables(0).Rows(i)("CRM_NAPOMENA"))
            txtOdgovor.Text = NullToPrazno(ds.Tables(0).Rows(i)("CRM_ODGOVOR"))

            Me.myUserID = ds.Tables(0).Rows(i)("CRM_USERID")

            ' Names are resolved by building the partner or article object from its code, and each
            ' object is disposed at once.
            If txtPartner.Text <> "" Then
                Dim oP As New classPartneri(txtPartner.Text)
                lbnPartner.Text = oP.Naziv
                oP.Dispose()
            End If

            If txtArtikal.Text <> "" Then
                Dim oA As New classArtikal(txtArtikal.Text)
                lbnArtikal.Text = oA.Naziv
                oA.Dispose()
            End If

        Next

        ' Each history row adds one line in table order, in the form "date first-name last-name:
        ' reply" followed by CRLF.
        Dim tekstDBLista As String = ""
        For i = 0 To ds.Tables(1).Rows.Count - 1
            tekstDBLista = tekstDBLista & ds.Tables(1).Rows(i)("CRM_DATUM_VRIJEME") & " " & ds.Tables(1).Rows(i)("Ime") & " " & ds.Tables(1).Rows(i)("Prezime") & ": " & ds.Tables(1).Rows(i)("CRM_ODGOVOR") & vbCrLf
        Next
        txtOstali.Text = tekstDBLista


        ds.Dispose()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    ''' <summary>
    ''' Validation collects every empty required field under one header and focuses the first one.
    ''' For example, if both partner and napomena are empty, the message lists both and focus goes
    ''' to txtPartner.
    ''' </summary>
    Private Sub Snimi()

        Dim ds As New DataSet("DS")
        Dim strError As String = ""
        Dim ostecenePoruka As String = ""

        ' An empty date is filled with today's short date.
        If Me.txtDatum.Text = "" Then
            Me.txtDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        End If


        Dim tekstPoruke As String = ""
        Dim FokusControl As Control = Nothing
        If txtPartner.Text = "" Then
            tekstPoruke = LR(176) & vbCrLf
            tekstPoruke = tekstPoruke & " - " & lblPartner.Text & vbCrLf
            FokusControl = txtPartner
        End If
        If txtNapomena.Text = "" Then
            If tekstPoruke = "" Then
                tekstPoruke = LR(176) & vbCrLf
                FokusControl = txtNapomena
            End If
            tekstPoruke = tekstPoruke & " - " & lblNapomena.Text & vbCrLf
        End If
        If tekstPoruke <> "" Then
            MessageBox.Show(tekstPoruke & vbCrLf & LR(352), LR(20), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            FokusControl.Focus()
            Exit Sub
        End If

        ' The partner code is stored in upper case.
        txtPartner.Text = txtPartner.Text.ToUpper
        Dim AdresaID As String = ""

        Dim SnimioOK As Boolean = False
        Dim CA As New CloudAlati.CloudAlatiClient
        CA.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CA.ClientCredentials.UserName.Password = gAutoLoginPassword
        CA.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try
            ' Only myID, the status converted with CInt and the reply text are sent. A non-empty
            ' return string is treated as an error message.
            AdresaID = CA.CRM_SnimiTask2(gFirmaGUID, myID, CInt(cboStatus.EditValue), txtOdgovor.Text)

            If AdresaID <> "" Then
                WarningMessage("Service: " & AdresaID)
                Exit Sub
            End If
            CA.Close()
            SnimioOK = True
        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
            Exit Sub
        Finally
            ' SnimioOK is set only after a clean Close, so every early exit, including the
            ' service-error path, aborts the channel.
            If Not SnimioOK Then
                CA.Abort()
            End If
        End Try

        ' The callback receives myID as a string and False. The form closes itself only when a
        ' callback was supplied.
        If Not _SetCallBack Is Nothing Then
            _SetCallBack.Invoke(CStr(myID), False)
            Me.Close()
        End If

    End Sub

#Region "SetCallBack"

    ''' <summary>
    ''' The caller assigns this before showing the form, and it is used only after a successful
    ''' save.
    ''' </summary>
    Private _SetCallBack As GenericSaveDelegat
    Friend WriteOnly Property SetCallBack() As GenericSaveDelegat
        Set(ByVal value As GenericSaveDelegat)
            _SetCallBack = value
        End Set
    End Property

#End Region

End Class
