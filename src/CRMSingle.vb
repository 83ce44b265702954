' Form for creating, copying or editing one CRM record of any of the seven enTip kinds. The caller
' sets the Friend fields (kind, new or copy flags, record ID, partner, fiscalization data) before
' showing it. Load then applies captions, the picture, the lookups and a layout for the kind, and
' either reads the stored record or fills defaults. The grid rows built by LoadPanel are ticked by
' LoadFields and read back by Snimi through the shared selektiran check-mark helper. Snimi
' validates the input, sends three identically shaped tables to classCRM.CRM_SnimiTask, uploads a
' chosen file for Dokumenti, and then reports the result through the callback.
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.Net
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports LineWin.CloudDocumentManager

Public Class CRMSingle
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Each value is also the index of its image in IL (LoadPicture), so the order here must stay
    ''' in step with the image list.
    ''' </summary>
    Public Enum enTip As Short
        Korespodencija = 0
        Sastanci = 1
        Zadaci = 2
        Dokumenti = 3
        Kampanje = 4
        Proizvodi = 5
        Zabiljeske = 6
    End Enum
    ''' <summary>
    ''' The Friend fields are read by CRMSingle_Load, so the caller must set them before the form is
    ''' shown.
    ''' </summary>
    Friend myTip As enTip
    Friend myIsNew As Boolean = False
    Friend myIsCopy As Boolean = False
    Friend myID As Integer = 0
    Friend myPartner As String = ""
    Friend myOtacID As Integer = 0
    ''' <summary>
    ''' This is the owner of the record. Defaults sets it to the current user and LoadFields sets it
    ''' to the stored CRM_USERID. Load compares it with the current user to lock the form, and Snimi
    ''' writes it to CRM_USERID of the main row.
    ''' </summary>
    Friend myUserID As Guid = System.Guid.Empty
    Friend mySerBr As String = ""
    ''' <summary>
    ''' When True, Load presets txtSerBr from mySerBr and chooses the kind (cboVrsta) from
    ''' myTPStaus, but only for a new record.
    ''' </summary>
    Friend myIsPozivIzFiskalizacije As Boolean = False
    Friend myTPStaus As String = ""
    Private myLoading As Boolean = True
    ''' <summary>
    ''' Document path stored on the loaded record. Snimi writes it back unchanged when no new file
    ''' was picked.
    ''' </summary>
    Private MyDDC As String = ""
    ''' <summary>
    ''' Created only by PopulateLVZaposleni or PopulateLVKontakti, so it stays Nothing for kinds
    ''' without a list and for contacts when no partner is set. It adds the "CheckMarkSelection"
    ''' column that Snimi reads.
    ''' </summary>
    Dim selektiran As GridCheckMarkSelection
    ''' <summary>
    ''' Invoked by Snimi with the saved ID and the new-record flag. Without it the form stays open
    ''' after saving.
    ''' </summary>
    Private _SetCallBack As GenericSaveDelegat
    ''' <summary>
    ''' Full local path picked in btnBrowse_Click. Snimi reads the file from it for upload, so the
    ''' file must still exist at save time.
    ''' </summary>
    Dim MyFullFileName As String = ""

    Friend WriteOnly Property SetCallBack As GenericSaveDelegat
        Set(ByVal value As GenericSaveDelegat)
            _SetCallBack = value
        End Set
    End Property
    ''' <summary>
    ''' The order matters. txtPartner must hold myPartner before LoadPanel builds the contact list
    ''' from it. Resursi needs myIsNew for the title. LoadPanel must run before LoadFields, because
    ''' LoadFields ticks rows in the grid that LoadPanel filled.
    ''' </summary>
    Private Sub CRMSingle_Load(sender As Object, e As EventArgs) Handles Me.Load
        myLoading = False

        ' For an existing record the contact list is therefore built for the partner the caller
        ' passed, not for the partner LoadFields reads later.
        txtPartner.Text = myPartner

        myLoading = True

        Resursi()

        LoadPicture()

        PopulateCBOVrsta()

        PopulateCBOStatus()

        LoadPanel()

        If Not myIsNew Then
            LoadFields()

            ' Someone else's record opened for editing (not as a copy) is locked. The basic group,
            ' the document group and the list are disabled.
            If Not myIsCopy Then
                If myUserID.ToString() <> GetUser().UserID Then
                    GBOsnovno.Enabled = False
                    GBBrowseDoc.Enabled = False
                    LV.Enabled = False

                    ' For Zadaci the answer panel takes the list's place, so the assigned user can
                    ' still see the answer field while the rest is locked.
                    If myTip = enTip.Zadaci Then
                        LoadPanelOdgovor()
                    End If
                End If
            Else
                'Prenos by copy
                Me.Text = LR(157) + " " + LR(2821)

                myIsNew = True

                txtDatum.Text = FormatDateTime(Now, DateFormat.ShortDate)
                txtUser.Text = GetUser.Ime + " " + GetUser.Prezime
                myUserID = New Guid(GetUser.UserID)
            End If
        Else
            Defaults()

            If myIsPozivIzFiskalizacije Then

                txtSerBr.Text = mySerBr

                ' Known status strings map to fixed kind IDs. Any other string keeps the first
                ' item chosen by PopulateCBOVrsta. Errors while assigning are ignored.
                Try
                    If myTPStaus = "" Then
                        cboVrsta.EditValue = 1030
                    ElseIf myTPStaus = "Predračun Tehnički" Then
                        cboVrsta.EditValue = 1049
                    ElseIf myTPStaus = "Faktura Tehnički" Then
                        cboVrsta.EditValue = 3
                    ElseIf myTPStaus = "Tehnički pregled" Then
                        cboVrsta.EditValue = 1030
                    End If
                Catch
                End Try
            End If
        End If

        cboVrsta.Focus()

        myLoading = False
    End Sub

    ''' <summary>
    ''' Sets the form and field captions through LR and adapts the grid columns to the kind of rows
    ''' LoadPanel will show.
    ''' </summary>
    Private Sub Resursi()
        lblTIP.Text = SCase(classCRM.CRM_TipNaziv(myTip))

        If myIsNew Then
            Me.Text = LR(157) + " " + LR(2821)
        Else
            Me.Text = LR(158) + " " + LR(2821)
        End If

        btnSnimi.Text = LR(162)  'Snimi
        btnIzlaz.Text = LR(15)   'Izlaz

        GBOsnovno.Text = LR(281)  'Osnovno
        GBOdgovor.Text = LR(681)  'Odgovor
        GBBrowseDoc.Text = LR(451)  'Dokument

        lblVrsta.Text = LR(350) + ":"
        lblPartner.Text = LR(452) + ":"
        lblArtikal.Text = LR(346) + ":"
        lblSerBr.Text = LR(1273) + ":"
        lblDatum.Text = LR(261) + ":"
        lblUser.Text = LR(1226) + ":"
        lblStatus.Text = LR(462) + ":"
        lblNapomena.Text = LR(290) + ":"

        lblDokument.Text = LR(451) + ":"
        lblOdgovor.Text = LR(681) + ":"

        lbnPartner.Text = ""
        lbnArtikal.Text = ""

        Select Case myTip
            Case enTip.Korespodencija
                colSIFRA.Caption = LR(181)    'Sifra
                colNaziv.Caption = LR(289)    'Naziv

                colRADNOMJESTO.Caption = LR(296) + "/" + LR(297) 'Funckija Radno Mjesto
            ' Sastanci and Zadaci list users, whose P_SIFRA holds a user ID, so the code and
            ' workplace columns are hidden.
            Case enTip.Sastanci
                colSIFRA.Caption = "ID"
                colNaziv.Caption = LR(256)  'Naziv Aktivnosti
                colRADNOMJESTO.Caption = ""   'Radno mjesto

                colSIFRA.Visible = False
                colRADNOMJESTO.Visible = False
            Case enTip.Zadaci
                colSIFRA.Caption = "ID"
                colNaziv.Caption = LR(256)  ' Naziv Aktivnosti
                colRADNOMJESTO.Caption = ""   'Radno mjesto

                colSIFRA.Visible = False
                colRADNOMJESTO.Visible = False
            Case enTip.Kampanje
                colSIFRA.Caption = LR(181)    'Sifra
                colNaziv.Caption = LR(289)    'Naziv

                colRADNOMJESTO.Caption = LR(296) + "/" + LR(297) 'Funckija Radno Mjesto
            ' Dokumenti, Proizvodi and Zabiljeske show no list, so the designer's column captions
            ' stay as they are.
            Case enTip.Dokumenti

            Case enTip.Proizvodi

            Case enTip.Zabiljeske

        End Select
    End Sub

    ''' <summary>
    ''' Binds the status lookup by ID and shows NAZIV. The first row is the default for a new
    ''' record, and LoadFields overwrites it when editing.
    ''' </summary>
    Private Sub PopulateCBOStatus()
        cboStatus.Properties.DataSource = classCRM.GetStatusDT
        cboStatus.Properties.ValueMember = "ID"
        cboStatus.Properties.DisplayMember = "NAZIV"

        Dim col As LookUpColumnInfo = New LookUpColumnInfo("NAZIV", "NAZIV", 100)
        cboStatus.Properties.Columns.Add(col)

        cboStatus.ItemIndex = 0
    End Sub

    ''' <summary>
    ''' The kinds offered depend on myTip. VR_ID is the value saved as CRM_VR_ID.
    ''' </summary>
    Private Sub PopulateCBOVrsta()
        cboVrsta.Properties.DataSource = classCRM.CRM_GetVrstaDS(myTip)
        cboVrsta.Properties.ValueMember = "VR_ID"
        cboVrsta.Properties.DisplayMember = "VR_NAZIV"

        Dim col As LookUpColumnInfo = New LookUpColumnInfo("VR_NAZIV", "VR_NAZIV", 100)
        cboVrsta.Properties.Columns.Add(col)

        cboVrsta.ItemIndex = 0
    End Sub

    ''' <summary>
    ''' The picture index equals the enum value, and the label gets the same colour as the picture
    ''' background.
    ''' </summary>
    Private Sub LoadPicture()
        Select Case myTip
            Case enTip.Korespodencija
                PictureEdit1.Image = IL.Images(0)
                PictureEdit1.BackColor = Color.FromArgb(101, 147, 207)
                lblTIP.BackColor = Color.FromArgb(101, 147, 207)
            Case enTip.Sastanci
                PictureEdit1.Image = IL.Images(1)
                PictureEdit1.BackColor = Color.DarkBlue
                lblTIP.BackColor = Color.DarkBlue
            Case enTip.Zadaci
                PictureEdit1.Image = IL.Images(2)
                PictureEdit1.BackColor = Color.Green
                lblTIP.BackColor = Color.Green
            Case enTip.Dokumenti
                PictureEdit1.Image = IL.Images(3)
                PictureEdit1.BackColor = Color.Brown
                lblTIP.BackColor = Color.Brown
            Case enTip.Kampanje
                PictureEdit1.Image = IL.Images(4)
                PictureEdit1.BackColor = Color.DarkRed
                lblTIP.BackColor = Color.DarkRed
            Case enTip.Proizvodi
                PictureEdit1.Image = IL.Images(5)
                PictureEdit1.BackColor = Color.Navy
                lblTIP.BackColor = Color.Navy
            Case enTip.Zabiljeske
                PictureEdit1.Image = IL.Images(6)
                PictureEdit1.BackColor = Color.DarkKhaki
                lblTIP.BackColor = Color.DarkKhaki
        End Select
    End Sub

    ''' <summary>
    ''' For kinds without article and serial fields, those fields are hidden and the remaining
    ''' fields move up into the freed slots. Each assignment reads a slot before that slot's owner
    ''' moves. For example, lblNapomena takes lblUser's old spot before lblUser moves to lblSerBr's
    ''' spot, so swapping these lines would stack controls.
    ''' </summary>
    Private Sub LoadPanel()
        Select Case myTip
            Case enTip.Korespodencija
                lblArtikal.Visible = False
                txtArtikal.Visible = False
                lbnArtikal.Visible = False
                lblSerBr.Visible = False
                txtSerBr.Visible = False

                lblNapomena.Location = lblUser.Location
                txtNapomena.Location = txtUser.Location
                lblStatus.Location = lblDatum.Location
                cboStatus.Location = txtDatum.Location
                lblUser.Location = lblSerBr.Location
                txtUser.Location = txtSerBr.Location
                lblDatum.Location = lblArtikal.Location
                txtDatum.Location = txtArtikal.Location

                PopulateLVKontakti()

                ' The list, the document group and the answer group all use the same point (12,
                ' 401). Only one of them is shown at a time.
                LV.Location = New Point(12, 401)
                LV.Visible = True
            Case enTip.Sastanci
                lblArtikal.Visible = False
                txtArtikal.Visible = False
                lbnArtikal.Visible = False
                lblSerBr.Visible = False
                txtSerBr.Visible = False

                lblNapomena.Location = lblUser.Location
                txtNapomena.Location = txtUser.Location
                lblStatus.Location = lblDatum.Location
                cboStatus.Location = txtDatum.Location
                lblUser.Location = lblSerBr.Location
                txtUser.Location = txtSerBr.Location
                lblDatum.Location = lblArtikal.Location
                txtDatum.Location = txtArtikal.Location

                PopulateLVZaposleni()

                LV.Location = New Point(12, 401)
                LV.Visible = True
            ' Zadaci keeps the article and serial fields and lists users for assignment.
            Case enTip.Zadaci
                PopulateLVZaposleni()

                LV.Location = New Point(12, 401)
                LV.Visible = True
            Case enTip.Dokumenti
                GBBrowseDoc.Location = New Point(12, 401)
                GBBrowseDoc.Visible = True
                GBBrowseDoc.BringToFront()
            Case enTip.Kampanje
                lblArtikal.Visible = False
                txtArtikal.Visible = False
                lbnArtikal.Visible = False
                lblSerBr.Visible = False
                txtSerBr.Visible = False

                lblNapomena.Location = lblUser.Location
                txtNapomena.Location = txtUser.Location
                lblStatus.Location = lblDatum.Location
                cboStatus.Location = txtDatum.Location
                lblUser.Location = lblSerBr.Location
                txtUser.Location = txtSerBr.Location
                lblDatum.Location = lblArtikal.Location
                txtDatum.Location = txtArtikal.Location

                PopulateLVKontakti()

                LV.Location = New Point(12, 401)
                LV.Visible = True
            ' Proizvodi keeps the designer layout and shows no list.
            Case enTip.Proizvodi

            Case enTip.Zabiljeske
                lblArtikal.Visible = False
                txtArtikal.Visible = False
                lbnArtikal.Visible = False
                lblSerBr.Visible = False
                txtSerBr.Visible = False

                lblNapomena.Location = lblUser.Location
                txtNapomena.Location = txtUser.Location
                lblStatus.Location = lblDatum.Location
                cboStatus.Location = txtDatum.Location
                lblUser.Location = lblSerBr.Location
                txtUser.Location = txtSerBr.Location
                lblDatum.Location = lblArtikal.Location
                txtDatum.Location = txtArtikal.Location

        End Select
    End Sub

    ''' <summary>
    ''' Replaces the user list with the answer group at the same position and selects the answer
    ''' text so it can be overwritten directly.
    ''' </summary>
    Private Sub LoadPanelOdgovor()
        LV.Visible = False

        GBOdgovor.Location = New Point(12, 401)
        GBOdgovor.Visible = True
        GBOdgovor.BringToFront()

        txtOdgovor.Focus()
        txtOdgovor.SelectAll()
    End Sub

    ''' <summary>
    ''' Defaults for a new record. The partner code may already hold myPartner, so its name is
    ''' looked up here rather than waiting for validation.
    ''' </summary>
    Private Sub Defaults()
        txtDatum.Text = FormatDateTime(Now, DateFormat.ShortDate)
        txtUser.Text = GetUser.Ime + " " + GetUser.Prezime
        myUserID = New Guid(GetUser.UserID)

        If txtPartner.Text <> "" Then
            Dim p As New classPartneri(txtPartner.Text)
            lbnPartner.Text = p.Naziv
            p.Dispose()
        Else
            lbnPartner.Text = ""
        End If

        If txtArtikal.Text <> "" Then
            Dim a As New classArtikal(txtArtikal.Text)
            lbnArtikal.Text = a.Naziv
            a.Dispose()
        Else
            lbnArtikal.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Lists every user from mColUsers as a selectable row, except those whose full name equals the
    ''' current user's. A different user with the same full name is therefore left out too.
    ''' </summary>
    Private Sub PopulateLVZaposleni()
        'dt
        Dim DT As New DataTable

        DT.Columns.Add("P_SIFRA", GetType(String))
        DT.Columns.Add("P_NAZIV", GetType(String))
        DT.Columns.Add("P_RADNOMJESTO", GetType(String))

        Dim DR As DataRow

        'Puni DT sa podacima
        Dim u As New classUser
        For Each u In mColUsers
            If u.Ime + " " + u.Prezime <> GetUser.Ime + " " + GetUser.Prezime Then
                DR = DT.NewRow

                ' The user ID is stored as text. Snimi parses it back with New Guid, and
                ' LoadFields compares it with CRM_USERID.ToString.
                DR("P_SIFRA") = u.UserID
                DR("P_NAZIV") = u.Ime + " " + u.Prezime
                DR("P_RADNOMJESTO") = ""

                DT.Rows.Add(DR)
            End If
        Next u

        LV.DataSource = DT
        DT.Dispose()

        ' A new selection helper replaces any earlier one, so only the current grid's check marks
        ' are tracked.
        selektiran = New GridCheckMarkSelection(GV, False)
        selektiran.CheckMarkColumn.VisibleIndex = 0
        selektiran.CheckMarkColumn.Width = 30
        selektiran.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektiran.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektiran.CheckMarkColumn.OptionsFilter.AllowFilter = False
    End Sub

    ''' <summary>
    ''' Lists the cached partners whose P_CENTRALAKUPCA equals the entered partner code. With no
    ''' partner code, no list and no selection helper are created.
    ''' </summary>
    Private Sub PopulateLVKontakti()
        If txtPartner.Text <> "" Then

            Dim dv As New DataView(classPartneri.cachePartneri)
            ' Single quotes are doubled for the RowFilter literal. For example, O'NEIL becomes
            ' 'O''NEIL'.
            dv.RowFilter = "P_CENTRALAKUPCA='" + txtPartner.Text.Replace("'", "''") + "' "
            Dim DT As New DataTable
            DT = dv.ToTable
            dv.Dispose()

            LV.DataSource = DT
            DT.Dispose()

            selektiran = New GridCheckMarkSelection(GV, False)
            selektiran.CheckMarkColumn.VisibleIndex = 0
            selektiran.CheckMarkColumn.Width = 30
            selektiran.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektiran.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektiran.CheckMarkColumn.OptionsFilter.AllowFilter = False
        End If
    End Sub

    ''' <summary>
    ''' CRM_Load returns the record in table 0, the linked contacts or users in table 1, and the
    ''' answer text through Odgovor. Kind and status are taken from row 0, while the other fields
    ''' come from row i, so with several rows the last row's values remain.
    ''' </summary>
    Private Sub LoadFields()
        Dim DS As New DataSet
        Dim Odgovor As String = ""

        DS = classCRM.CRM_Load(myID, Odgovor)

        For i = 0 To DS.Tables(0).Rows.Count - 1
            cboVrsta.EditValue = DS.Tables(0).Rows(0)("CRM_VR_ID")
            cboStatus.EditValue = DS.Tables(0).Rows(0)("CRM_STATUS").ToString
            txtPartner.Text = DS.Tables(0).Rows(i)("CRM_PARTNER")
            txtArtikal.Text = DS.Tables(0).Rows(i)("CRM_SIFRA")
            txtSerBr.Text = DS.Tables(0).Rows(i)("CRM_SERBR")
            txtDatum.Text = FormatDateTime(DS.Tables(0).Rows(i)("CRM_DATUM"), DateFormat.ShortDate)
            ' CRM_USERID is the key into mColUsers. The user must exist in that collection for the
            ' name to be shown.
            txtUser.Text = mColUsers.Item(DS.Tables(0).Rows(i)("CRM_USERID").ToString).Ime + " " + mColUsers.Item(DS.Tables(0).Rows(i)("CRM_USERID").ToString).Prezime
            txtNapomena.Text = DS.Tables(0).Rows(i)("CRM_NAPOMENA")
            MyDDC = NullToPrazno(DS.Tables(0).Rows(i)("CRM_DDC"))

            myUserID = DS.Tables(0).Rows(i)("CRM_USERID")

            If txtPartner.Text <> "" Then
                Dim p As New classPartneri(txtPartner.Text)
                lbnPartner.Text = p.Naziv
                p.Dispose()
            End If

            If txtArtikal.Text <> "" Then
                Dim a As New classArtikal(txtArtikal.Text)
                lbnArtikal.Text = a.Naziv
                a.Dispose()
            End If
        Next

        ' Each linked row is matched against every grid row and the matches are ticked. The key is
        ' the partner code for contact kinds and the user ID text for user kinds. Other kinds tick
        ' nothing.
        For i = 0 To DS.Tables(1).Rows.Count - 1
            For ii = 0 To GV.RowCount - 1
                Select Case myTip
                    Case enTip.Korespodencija, enTip.Kampanje
                        If GV.GetRowCellValue(ii, colSIFRA) = DS.Tables(1).Rows(i)("CRM_PARTNER") Then
                            selektiran.SelectRow(ii, True)
                        End If
                    Case enTip.Sastanci, enTip.Zadaci
                        If GV.GetRowCellValue(ii, colSIFRA) = DS.Tables(1).Rows(i)("CRM_USERID").ToString Then
                            selektiran.SelectRow(ii, True)
                        End If
                End Select
            Next
        Next

        txtOdgovor.Text = Odgovor

        DS.Dispose()
    End Sub

    ''' <summary>
    ''' An empty name after lookup means the code was not found. The partner picker then opens with
    ''' the typed text, and a leading "-" switches the search to name. A chosen partner arrives
    ''' through _PartnerCallBack. Cancelling clears only the name, and the typed code stays.
    ''' </summary>
    Private Sub txtPartner_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtPartner.Validating
        If txtPartner.Text <> "" Then

            Dim p As New classPartneri(txtPartner.Text)
            lbnPartner.Text = p.Naziv
            p.Dispose()

            If lbnPartner.Text = "" Then
                Dim FP As New PartneriForm(1)
                If txtPartner.Text.StartsWith("-") Then
                    FP.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                FP.SetPartnerCallBack = AddressOf _PartnerCallBack
                FP.PosiljalacVrijednost = txtPartner.Text
                If FP.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    lbnPartner.Text = ""
                End If
            End If
        Else
            lbnPartner.Text = ""
        End If
    End Sub
    Private Sub _PartnerCallBack(ByVal Sifra As String, ByVal Naziv As String)
        txtPartner.Text = Sifra
        lbnPartner.Text = Naziv
    End Sub

    ''' <summary>
    ''' Works the same way as the partner check, but the search mode is always set explicitly: by
    ''' name for a leading "-", otherwise by code.
    ''' </summary>
    Private Sub txtArtikal_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtArtikal.Validating
        If txtArtikal.Text <> "" Then

            Dim a As New classArtikal(txtArtikal.Text)
            lbnArtikal.Text = a.Naziv
            a.Dispose()

            If lbnArtikal.Text = "" Then
                Dim FA As New ArtikliForm
                If txtArtikal.Text.StartsWith("-") Then
                    FA.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    FA.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                FA.SetArtikalCallBack = AddressOf _ArtikalCallBack
                FA.PosiljalacVrijednost = txtArtikal.Text
                If FA.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    lbnArtikal.Text = ""
                End If
            End If
        Else
            lbnArtikal.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Vrsta is not used here.
    ''' </summary>
    Private Sub _ArtikalCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
        txtArtikal.Text = Sifra
        lbnArtikal.Text = Naziv
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    ''' <summary>
    ''' Picks one file for a Dokumenti record. The file is only checked here and is read in Snimi.
    ''' </summary>
    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        OpenDLG.Multiselect = False
        OpenDLG.InitialDirectory = 0
        OpenDLG.Title = "Import..."
        OpenDLG.FileName = ""

        Dim MyFileName As String = ""
        Dim MyExt As String = ""
        ' The limit is 1,048,576 bytes. A 2 MB file is refused with both the limit and the actual
        ' size shown in kB.
        Dim MySize As Long = 1024 * 1024 * 1

        If OpenDLG.ShowDialog = Windows.Forms.DialogResult.OK Then
            MyExt = Path.GetExtension(OpenDLG.FileName)

            ' The stream is opened only to read the length and is closed on every path.
            ' FileShare.ReadWrite lets a file that another program holds open still be checked.
            Dim FileReader As New FileStream(OpenDLG.FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)

            If FileReader.Length > MySize Then
                WarningMessage("Over Size (" & FMDec(MySize / 1024, 2) & ") " & FMDec((FileReader.Length / 1024), 2) & " kB")
                FileReader.Close()
                FileReader.Dispose()
                Exit Sub
            End If

            ' A non-empty answer is the error text for an extension that is not allowed.
            Dim Odgovor As String = classDocumentManager.ProvjeraValidneExtenzije(MyExt)
            If Not String.IsNullOrEmpty(Odgovor) Then
                FileReader.Close()
                FileReader.Dispose()
                WarningMessage(Odgovor)
                Exit Sub
            End If

            FileReader.Close()
            FileReader.Dispose()

            MyFileName = Path.GetFileName(OpenDLG.FileName)
            txtFileName.Text = MyFileName
            MyFullFileName = OpenDLG.FileName
        End If
    End Sub

    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        Using formaNapomene As New NapomeneForm
            formaNapomene.SetNapomeneCallBack = AddressOf NapomeneCallBack
            formaNapomene.VrstaPoziva = VrstaPozivaEnum.Sifra

            formaNapomene.ShowDialog(Me)
            formaNapomene.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Adds the chosen note on a new line, or replaces the field when it holds only whitespace.
    ''' </summary>
    Private Sub NapomeneCallBack(ByVal donesenaNapomena As String)
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            txtNapomena.Text = donesenaNapomena
        Else
            txtNapomena.Text = txtNapomena.Text & vbNewLine & donesenaNapomena
        End If

    End Sub

    ''' <summary>
    ''' Saves the record. It validates first, then builds table DT1 (main row), DT2 (ticked
    ''' contacts) and DT3 (ticked users), all with the same twelve columns. These go to
    ''' CRM_SnimiTask, then the file is uploaded, and finally the callback runs.
    ''' </summary>
    Private Sub Snimi()
        Dim DS As New DataSet("DS")

        ' An empty date defaults to today before the rows are built.
        If txtDatum.Text = "" Then txtDatum.EditValue = FMDT(Now(), DateFormat.ShortDate)

        Dim tMsg As String = ""
        Dim tCtl As Control = Nothing

        ' Partner and note are required. Each missing one adds its label to the message, and focus
        ' goes to the first missing field. For example, with both empty the message lists the
        ' partner line and then the note line, and txtPartner receives focus.
        If txtPartner.Text = "" Then
            tMsg = LR(176) + vbCrLf  'Nisu popunjeni obavezni podaci, unos nije moguć.
            tMsg = tMsg + " - " + lblPartner.Text + vbCrLf
            tCtl = txtPartner
        End If

        If txtNapomena.Text = "" Then
            If tMsg = "" Then
                tMsg = LR(176) + vbCrLf  'Nisu popunjeni obavezni podaci, unos nije moguć.
                tCtl = txtNapomena
            End If
            tMsg = tMsg + " - " + lblNapomena.Text + vbCrLf
        End If

        If tMsg <> "" Then
            MessageBox.Show(tMsg + vbCrLf + LR(352), LR(20), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            tCtl.Focus()
            Exit Sub
        End If

        'Uppercase
        txtPartner.Text = txtPartner.Text.ToUpper

        Dim DT1 As New DataTable("DT1")
        Dim DT2 As New DataTable("DT2")
        Dim DT3 As New DataTable("DT3")

        Dim DtR As DataRow = Nothing : Dim LvR As DataRow = Nothing

        DT1.Columns.Add("CRM_ID", GetType(Integer))
        DT1.Columns.Add("CRM_VR_ID", GetType(Integer))
        DT1.Columns.Add("CRM_PARTNER", GetType(String))
        DT1.Columns.Add("CRM_SIFRA", GetType(String))
        DT1.Columns.Add("CRM_SERBR", GetType(String))
        DT1.Columns.Add("CRM_DATUM", GetType(Date))
        DT1.Columns.Add("CRM_NAPOMENA", GetType(String))
        DT1.Columns.Add("CRM_USERID", GetType(Guid))
        DT1.Columns.Add("CRM_STATUS", GetType(Integer))
        DT1.Columns.Add("CRM_DDC", GetType(String))
        DT1.Columns.Add("CRM_DATUM_VRIJEME", GetType(Date))
        DT1.Columns.Add("CRM_OTACID", GetType(Integer))

        DT2.Columns.Add("CRM_ID", GetType(Integer))
        DT2.Columns.Add("CRM_VR_ID", GetType(Integer))
        DT2.Columns.Add("CRM_PARTNER", GetType(String))
        DT2.Columns.Add("CRM_SIFRA", GetType(String))
        DT2.Columns.Add("CRM_SERBR", GetType(String))
        DT2.Columns.Add("CRM_DATUM", GetType(Date))
        DT2.Columns.Add("CRM_NAPOMENA", GetType(String))
        DT2.Columns.Add("CRM_USERID", GetType(Guid))
        DT2.Columns.Add("CRM_STATUS", GetType(Integer))
        DT2.Columns.Add("CRM_DDC", GetType(String))
        DT2.Columns.Add("CRM_DATUM_VRIJEME", GetType(Date))
        DT2.Columns.Add("CRM_OTACID", GetType(Integer))

        DT3.Columns.Add("CRM_ID", GetType(Integer))
        DT3.Columns.Add("CRM_VR_ID", GetType(Integer))
        DT3.Columns.Add("CRM_PARTNER", GetType(String))
        DT3.Columns.Add("CRM_SIFRA", GetType(String))
        DT3.Columns.Add("CRM_SERBR", GetType(String))
        DT3.Columns.Add("CRM_DATUM", GetType(Date))
        DT3.Columns.Add("CRM_NAPOMENA", GetType(String))
        DT3.Columns.Add("CRM_USERID", GetType(Guid))
        DT3.Columns.Add("CRM_STATUS", GetType(Integer))
        DT3.Columns.Add("CRM_DDC", GetType(String))
        DT3.Columns.Add("CRM_DATUM_VRIJEME", GetType(Date))
        DT3.Columns.Add("CRM_OTACID", GetType(Integer))

        'Glavni
        DtR = DT1.NewRow

        DtR("CRM_ID") = myID
        DtR("CRM_VR_ID") = cboVrsta.EditValue
        DtR("CRM_PARTNER") = txtPartner.Text
        DtR("CRM_SIFRA") = txtArtikal.Text
        DtR("CRM_SERBR") = txtSerBr.Text
        DtR("CRM_DATUM") = txtDatum.EditValue
        DtR("CRM_NAPOMENA") = txtNapomena.Text
        DtR("CRM_USERID") = myUserID
        DtR("CRM_STATUS") = cboStatus.EditValue

        If txtFileName.Text <> "" Then
            DtR("CRM_DDC") = "CRM" & "/" & txtFileName.Text
        Else
            DtR("CRM_DDC") = MyDDC
        End If

        DtR("CRM_DATUM_VRIJEME") = Now()
        DtR("CRM_OTACID") = 0
        DT1.Rows.Add(DtR)

        'Kontakti
        If myTip = enTip.Korespodencija Or myTip = enTip.Kampanje Then
            For i = 0 To GV.RowCount - 1
                LvR = GV.GetDataRow(i)

                If GV.GetRowCellValue(i, "CheckMarkSelection") Then
                    DtR = DT2.NewRow
                    DtR("CRM_ID") = myID
                    DtR("CRM_VR_ID") = cboVrsta.EditValue
                    DtR("CRM_PARTNER") = LvR("P_SIFRA")
                    DtR("CRM_SIFRA") = txtArtikal.Text
                    DtR("CRM_SERBR") = txtSerBr.Text
                    DtR("CRM_DATUM") = txtDatum.EditValue
                    DtR("CRM_NAPOMENA") = ""
                    DtR("CRM_USERID") = myUserID
                    DtR("CRM_STATUS") = cboStatus.EditValue
                    DtR("CRM_DDC") = ""
                    DtR("CRM_DATUM_VRIJEME") = Now()
                    DtR("CRM_OTACID") = 0
                    DT2.Rows.Add(DtR)
                End If
            Next
        End If

        'Zaposleni
        If myTip = enTip.Sastanci Or myTip = enTip.Zadaci Then
            For i = 0 To GV.RowCount - 1
                LvR = GV.GetDataRow(i)

                If GV.GetRowCellValue(i, "CheckMarkSelection") Then
                    DtR = DT3.NewRow
                    DtR("CRM_ID") = myID
                    DtR("CRM_VR_ID") = cboVrsta.EditValue
                    DtR("CRM_PARTNER") = txtPartner.Text
                    DtR("CRM_SIFRA") = txtArtikal.Text
                    DtR("CRM_SERBR") = txtSerBr.Text
                    DtR("CRM_DATUM") = txtDatum.EditValue
                    DtR("CRM_NAPOMENA") = txtNapomena.Text
                    DtR("CRM_USERID") = New Guid(LvR("P_SIFRA").ToString)
                    DtR("CRM_STATUS") = cboStatus.EditValue
                    DtR("CRM_DDC") = ""
                    DtR("CRM_DATUM_VRIJEME") = Now()
                    DtR("CRM_OTACID") = 0
                    DT3.Rows.Add(DtR)
                End If
            Next
        End If

        DS.Tables.Add(DT1)
        DS.Tables.Add(DT2)
        DS.Tables.Add(DT3)
        ' myIsNew decides between insert and update inside CRM_SnimiTask. The returned ID is what
        ' the callback receives.
        Dim ID As Integer = classCRM.CRM_SnimiTask(myIsNew, DS, myTip)
        DS.Dispose()

        ' The upload runs only after the record is saved, so a failed upload leaves the saved
        ' record and its CRM_DDC path in place.
        If myTip = enTip.Dokumenti AndAlso MyFullFileName <> "" Then
            Dim fileReader As New FileStream(MyFullFileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim st As Stream = fileReader
            ' The whole file is read into memory. The 1 MB check in btnBrowse_Click bounds the
            ' size, as long as the file has not grown since it was picked.
            Dim ST_Data As Byte() = (New BinaryReader(st)).ReadBytes(st.Length)

            Dim MyFileType As String = Path.GetExtension(MyFullFileName)

            Dim DocType As String = "CRM"
            Dim DocName As String = Path.GetFileName(MyFullFileName)
            Dim tmp As String = ""

            Dim BL_DM As New CloudDocumentManager.CloudDocumentManagerClient
            BL_DM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            BL_DM.ClientCredentials.UserName.Password = gAutoLoginPassword
            BL_DM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))

            Try
                tmp = BL_DM.UploadDocument(gFirmaGUID, DocType, DocName, txtNapomena.Text, ST_Data)
                BL_DM.Close()

                ' The service reports failure as a string starting with "ERROR:". The
                ' six-character prefix is removed before the text is shown.
                If tmp.StartsWith("ERROR:") Then
                    WarningMessage(tmp.Substring(6))
                Else
                    tmp = DocType & "/" & DocName & "|" & FormatNumber(fileReader.Length / 1024, 2)
                End If
            Catch ex As WebException
                BL_DM.Abort()
                GlobalServiceMessage("CRMSingle_btnBrowse_Click-Browse", ex.ToString)
            Catch ex As Exception
                BL_DM.Abort()
                WarningMessage(ex.ToString)
            End Try

            fileReader.Close() : fileReader.Dispose()
        End If

        ' The form closes only when a callback was given. Otherwise it stays open with the saved
        ' values.
        If Not _SetCallBack Is Nothing Then
            _SetCallBack.Invoke(ID, myIsNew)
            Me.Close()
        End If
    End Sub
End Class
