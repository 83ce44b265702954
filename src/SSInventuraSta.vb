' Edits one inventory line (code, status, unit, note and write-off flag) belonging to the header
' in myZagID, or creates one when myNew is set. The caller fills the Friend fields and the two
' callbacks before showing the form. Load builds both lookups and then, for an existing line,
' copies the fields into the controls. Leaving the code box resolves the code through a cached
' table or a picker dialog. Saving checks for duplicates through GetSaveStaCallBack, sends the
' line to the CloudSifrarnici service and, on success, returns the saved values through myCallBack
' before closing.
Imports LineWin
Public Class SSInventuraSta
    ''' <summary>
    ''' Stays True while Load fills the controls, so txtSifra_LostFocus does nothing until loading
    ''' ends.
    ''' </summary>
    Private myLoading As Boolean = True
    Friend myNew As Boolean = False
    Friend myStaID As Integer = -1
    Friend myZagID As Integer = -1
    Friend mySifra As String = ""
    Friend mySifra_Naziv As String = ""
    Friend MyNapomena As String = ""
    Friend myObrJed As String = ""
    Friend myStatus As Int16 = 0
    Friend myRashod As Boolean = False

    ''' <summary>
    ''' Optional: when Nothing, the save still happens but no caller is told about it.
    ''' </summary>
    Friend myCallBack As SSinvStaDelegate = Nothing
    ''' <summary>
    ''' Optional duplicate check: when Nothing, Snimi skips it and saves directly.
    ''' </summary>
    Friend GetSaveStaCallBack As GetStavkaPostojiDelegate = Nothing
    Private Sub SSInventuraSta_Load(sender As Object, e As EventArgs) Handles Me.Load
        myLoading = True
        Resursi()
        lbnSifra.Text = ""
        PopulateStatus()
        PopulateCBOObrJed()

        ' This runs after both Populate calls, so an existing line's stored status and unit
        ' replace the defaults those methods set.
        If Not myNew Then
            txtSifra.Text = mySifra
            lbnSifra.Text = mySifra_Naziv
            txtNapomena.Text = MyNapomena
            cboStatus.EditValue = myStatus
            cboObrJed.EditValue = myObrJed
            ceRashod.EditValue = myRashod
        End If
        txtSifra.Focus()
        txtSifra.SelectAll()
        myLoading = False
    End Sub
#Region "Resursi"
    Private Sub Resursi()
        Me.Text = LR(102, -1) & " - " & LR(1354, -1)

        btnSnimi.Text = LR(162, -1)
        btnIzlaz.Text = LR(15, -1)

        lblSifra.Text = LR(181, -1)
        lblNapomena.Text = LR(290, -1)
        lblStatus.Text = LR(462, -1)
        lblObrJed.Text = LR(932, -1)
        ceRashod.Text = LR(882, -1)

    End Sub
#End Region

    Private Sub PopulateStatus()
        Dim dtLK As DataTable = New DataTable

        dtLK.Columns.Add("DD", GetType(Short))
        dtLK.Columns.Add("Naziv", GetType(String))

        Dim Novi As DataRow

        Novi = dtLK.NewRow
        Novi("DD") = 0
        Novi("Naziv") = "Nije provjeren"
        dtLK.Rows.Add(Novi)

        Novi = dtLK.NewRow
        Novi("DD") = 1
        Novi("Naziv") = "Provjeren"
        dtLK.Rows.Add(Novi)

        Novi = dtLK.NewRow
        Novi("DD") = 2
        Novi("Naziv") = "Prijedlog za rashod"
        dtLK.Rows.Add(Novi)

        ' The lookup receives a copy, so disposing dtLK at the end leaves the control's data
        ' intact.
        cboStatus.Properties.DataSource = dtLK.Copy
        cboStatus.Properties.ValueMember = "DD"
        cboStatus.Properties.DisplayMember = "Naziv"

        Dim columnDD As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70)
        cboStatus.Properties.Columns.Add(columnDD)

        ' Typed as Short to match the DD column, so the default shows "Nije provjeren".
        cboStatus.EditValue = CShort(0)
        dtLK.Dispose()
    End Sub

    Private Sub PopulateCBOObrJed()
        Dim dtv As DataTable = New DataTable
        dtv = classObrJed.cacheObrJed.Copy

        cboObrJed.Properties.DataSource = dtv.Copy
        cboObrJed.Properties.ValueMember = "OJ_ID"
        cboObrJed.Properties.DisplayMember = "OJ_NAZIV"

        Dim columnDD As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("OJ_NAZIV", "OJ_NAZIV", 70)
        cboObrJed.Properties.Columns.Add(columnDD)
        ' A new line defaults to the unit returned by classObrJed.GetObrJedPrvuNasilno("").
        cboObrJed.EditValue = classObrJed.GetObrJedPrvuNasilno("")

        dtv.Dispose()
    End Sub

    Private Sub txtSifra_LostFocus(sender As Object, e As EventArgs) Handles txtSifra.LostFocus
        If myLoading Then Exit Sub

        If txtSifra.Text = "" Then
            lbnSifra.Text = ""
            Exit Sub
        End If

        Dim rowAs As DataRow = Nothing

        ' If the cache is Nothing, rowAs stays Nothing and the picker dialog opens instead.
        If Not (classSSSifrarnik.cacheStalna Is Nothing) Then
            Try
                ' Rows.Find depends on the cached table's primary key; any exception leaves the
                ' method with the label unchanged.
                rowAs = classSSSifrarnik.cacheStalna.Rows.Find(txtSifra.Text)
            Catch ex As Exception
                rowAs = Nothing
                Exit Sub
            End Try
        End If

        If Not rowAs Is Nothing Then
            lbnSifra.Text = CStr(rowAs.Item("SS_NAZIV"))
            Exit Sub
        End If

        Dim frmAS As New SSSifrarnikForm
        Dim mStrPosiljalac As String

        ' A leading "-" makes the picker search by name; otherwise it searches by code.
        If txtSifra.Text.StartsWith("-") Then mStrPosiljalac = "Naziv" Else mStrPosiljalac = "Sifra"

        frmAS.SetSSSifrarnikCallBack = AddressOf SifraCallback
        frmAS.Posiljalac = mStrPosiljalac
        frmAS.PosiljalacVrijednost = txtSifra.Text

        ' If the user picks an entry, SifraCallback has already filled the code and name; any
        ' result other than OK clears both.
        If frmAS.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
            txtSifra.Text = ""
            lbnSifra.Text = ""
        End If
        frmAS.Close()
        frmAS.Dispose()
    End Sub

    Private Sub SifraCallback(ByVal Sifra As String, ByVal Naziv As String)
        txtSifra.Text = Sifra
        lbnSifra.Text = Naziv
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    ''' <summary>
    ''' Values "1" and "2" get their own labels; every other value falls back to "Nije provjeren".
    ''' </summary>
    Private Function Inv_GetStatusName(Status As String) As String
        Dim sNaziv As String

        Select Case Status
            Case " 0"
                sNaziv = "Nije provjeren"
            Case "1"
                sNaziv = "Provjeren"
            Case "2"
                sNaziv = "Prijedlog za rashod"
            Case Else
                sNaziv = "Nije provjeren"
        End Select

        Return sNaziv
    End Function

    ''' <summary>
    ''' Only "1" gives the localized yes text; "0" and any other value give no. Snimi passes the
    ''' integers 1 and 0, which VB converts to these strings.
    ''' </summary>
    Private Function Inv_GetRashodName(Rashod As String) As String
        Dim sRashod As String

        Select Case Rashod
            Case "0"
                sRashod = LR(165, -1) '"Ne"
            Case "1"
                sRashod = LR(164, -1) '"Da"
            Case Else
                sRashod = LR(165, -1) ' - "Ne"
        End Select

        Return sRashod
    End Function

    Private Sub Snimi()
        Dim sSTR As String = "", mysControl As Control = Nothing

        ' The code is the only required field; each missing field adds one line to the message,
        ' and focus goes to the last one found.
        If txtSifra.Text = "" Then
            sSTR += " - " & lblSifra.Text & vbCrLf
            mysControl = txtSifra
        End If

        If sSTR <> "" Then
            sSTR = LR(176, -1) & vbCrLf & sSTR & LR(352, -1)
            mysControl.Focus()
            MessageBox.Show(sSTR, LR(20, -1))
            Exit Sub
        End If

        Dim tmpInt As Short

        If ceRashod.Checked Then
            tmpInt = 1
        Else
            tmpInt = 0
        End If

        ' provjeri postoji li već ista stavka
        If Not GetSaveStaCallBack Is Nothing Then
            Dim pom As Boolean = GetSaveStaCallBack(txtSifra.Text, myStaID)

            If pom Then
                WarningMessage(LR(173, -1))
                Exit Sub
            End If
        End If

        Dim intNewID As Integer
        Dim mStrPoruka As String = ""
        ' A new client is made for each save; it uses the global login and the endpoint for
        ' "CloudSifrarnici".
        Dim myWS As New CloudSifrarnici.CloudSifrarniciClient
        Dim mUNeg As Boolean = False

        Try
            myWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            myWS.ClientCredentials.UserName.Password = gAutoLoginPassword
            myWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

            mStrPoruka = ""

            intNewID = myWS.SS_INV_SaveSta(gFirmaGUID, myStaID, myZagID, txtSifra.Text, CShort(cboStatus.EditValue), txtNapomena.Text, CStr(cboObrJed.EditValue), tmpInt, mStrPoruka)
            ' The service reports failure by filling mStrPoruka; returning here leaves mUNeg
            ' False, so Finally aborts the client.
            If mStrPoruka <> "" Then
                WarningMessage(mStrPoruka)
                Exit Sub
            End If
            myWS.Close()
            ' Set only after the call and Close both succeed. Finally aborts the channel whenever
            ' this line was not reached.
            mUNeg = True
        Catch ex As Exception
            WarningMessage("Local:" & ex.ToString)
            Exit Sub
        Finally
            If Not mUNeg Then
                myWS.Abort()
            End If
        End Try

        Dim mRashod As String = ""
        Dim mRashodID As Integer = 0

        If ceRashod.Checked Then
            mRashod = Inv_GetRashodName(1)
            mRashodID = 1
        Else
            mRashod = Inv_GetRashodName(0)
            mRashodID = 0
        End If

        ' The caller receives the ID the service returned, the display texts for status and
        ' write-off, and myNew, so it can either add a row or update one.
        If Not myCallBack Is Nothing Then
            If mUNeg Then myCallBack(intNewID, txtSifra.Text, lbnSifra.Text,
                                     cboStatus.EditValue, cboStatus.Text,
                                     txtNapomena.Text, cboObrJed.EditValue, mRashodID, mRashod, myNew)
        End If
        ' Reached only after a successful save; every failure path above exits and leaves the form
        ' open.
        Me.Close()
    End Sub
End Class
