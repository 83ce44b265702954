' Filters sold articles by group, code, name, catalogue number, substitute code, partner, document
' type and posting status, and shows the matching sales rows in a DevExpress grid.
' btnOsvjezi_Click reads every filter on the UI thread and hands the values to
' classServisiRM.ProdajaArtiklaAsync on a background thread. OsvjeziCallBack takes a result table
' and a message, binds the table and clears the hourglass that the refresh set. The constructor
' restores the grid layout and the window size and position, and the options combo saves or
' deletes them and also drives printing, column tools and export. Partner entry is checked against
' classPartneri and falls back to a partner picker dialog.
Imports System.ComponentModel
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Public Class RMProdajaArtiklaForm

    ''' <summary>
    ''' Defaults a caller can set for the document-type and posting-status radio groups. Load
    ''' applies both only when myZadaniStatusKnjizeno is not -1 and prosljedjenaSifra is non-empty.
    ''' </summary>
    Friend myZadaniDok As Byte = 2
    Friend myZadaniStatusKnjizeno As Short = -1
    ''' <summary>
    ''' When a caller sets this, Load puts it in the code box and refreshes at once.
    ''' </summary>
    Friend prosljedjenaSifra As String = String.Empty
    ''' <summary>
    ''' A partner code a caller can pass in. Load shows the partner's name and refreshes right away
    ''' only if no code was also passed, so the grid is never loaded twice.
    ''' </summary>
    Friend prosljedjeniPartner As String = ""

    ''' <summary>
    ''' Layout file kept per Windows user in My Documents. Its existence decides whether
    ''' LoadUserSettings restores anything at all.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_ProdajaArtikla_GV.xml"
    ''' <summary>
    ''' True only while Load runs, so the options combo handler ignores value changes made during
    ''' setup.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Partner looked up during validation. It is disposed at the end of each validation pass.
    ''' </summary>
    Private cPartner As classPartneri
    ''' <summary>
    ''' Each refresh replaces this with a new background thread.
    ''' </summary>
    Private populateThread As Threading.Thread

#Region " Form "
    ''' <summary>
    ''' Cancel is set so the form does not enter the built-in help cursor mode after opening topic
    ''' 1212.
    ''' </summary>
    Private Sub RMProdajaArtiklaForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1212)
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Escape goes through the close button handler, so it also plays the cancel sound.
    ''' </summary>
    Private Sub RMProdajaArtiklaForm_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnZatvori_Click(btnZatvori, New EventArgs)
        End Select
    End Sub

    Private Sub RMProdajaArtiklaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True

        Resursi()

        lbnPartner.Text = ""
        lblCount.Text = 0

        PopulateComboOpcije()
        PopulateLookUpGrupe()

        ' When both a partner and a code are passed, the refresh is left to the code block below.
        If prosljedjeniPartner <> "" Then
            txtPartner.Text = prosljedjeniPartner
            Dim newPartner As New classPartneri(prosljedjeniPartner)
            lbnPartner.Text = newPartner.Naziv
            newPartner.Dispose()
            If prosljedjenaSifra = "" Then btnOsvjezi_Click(btnOsvjezi, New EventArgs)
        End If

        'ovdje se u slucaju poziva s drugog grida unosi sifra, ukoliko postoji u ovoj grupi
        'pozovi osvjezi
        If Not String.IsNullOrEmpty(prosljedjenaSifra) Then
            txtSifra.Text = prosljedjenaSifra
            If myZadaniStatusKnjizeno <> -1 Then
                rgKnjizeno.EditValue = myZadaniStatusKnjizeno
                rgVrstaDok.EditValue = myZadaniDok
            End If
            btnOsvjezi_Click(btnOsvjezi, New EventArgs)
        End If

        isLoading = False
    End Sub

    ''' <summary>
    ''' The layout is restored here, before Load, so saved column order and widths are in place
    ''' before the form first shows.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        LoadUserSettings()

        ' Set after the layout restore so these formats win. If gK were 2, the format is "n2" and
        ' 1234.5 shows as 1,234.50.
        colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        colRMS_VPC.DisplayFormat.FormatString = "n" & gZ

    End Sub

    ''' <summary>
    ''' Fills every caption from localized resources by ID. The radio-group item indexes must match
    ''' the items defined in the designer.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(2254)
        lblGrupa.Text = LR(341)
        lblSifra.Text = LR(181)
        lblNaziv.Text = LR(336)
        lblKataloski.Text = LR(340)
        lblZamjenski.Text = LR(2636)

        rgVrstaDok.Properties.Items.Item(0).Description = LR(75)
        rgVrstaDok.Properties.Items.Item(1).Description = LR(76)

        rgKnjizeno.Properties.Items.Item(0).Description = LR(1004)
        rgKnjizeno.Properties.Items.Item(1).Description = LR(1222)
        rgKnjizeno.Properties.Items.Item(2).Description = LR(253)

        ceSamoValidniPredracuni.Text = LR(2659)

        colSKLADISTE.Caption = LR(1040)
        colART_SIFRA.Caption = LR(181)
        colART_NAZIV.Caption = LR(1118)
        colART_KATALOSKI.Caption = LR(340)
        colRMZ_DOK.Caption = LR(451)
        colRMZ_DATDOK.Caption = LR(261)
        colRMS_VPC.Caption = LR(1215)
        colRMS_POPUSTPOS.Caption = LR(1077) & " %"
        colRMS_MPC.Caption = LR(1216)
        colRMS_IZLAZ.Caption = LR(929)
        colKUPAC.Caption = LR(495)
        colOznaka.Caption = LR(526)
        colRMZ_BF.Caption = "BF"
        colRMS_ROK.Caption = LR(1663)
        colRMZ_OBRJED.Caption = LR(320)
        colRMZ_VOZAC.Caption = LR(367)
        colRMS_GARANCIJA.Caption = LR(345)
        colART_RANG.Caption = LR(437)

        lblPartner.Text = LR(495)

        lblUpozorenje.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Group lookup. Its "%" entry means all groups, and btnOsvjezi_Click turns it into "0" before
    ''' querying.
    ''' </summary>
    Private Sub PopulateLookUpGrupe()
        'dodacu jedne: vrijednost "%" ce u net basicu oznavati sve grupe
        LookUpGrupa.Properties.DataSource = classArtikliKategorije.PopulateLookUpGrupe(True)
        LookUpGrupa.Properties.ValueMember = "VM"
        LookUpGrupa.Properties.DisplayMember = "DM"

        ' Only the display column is shown in the drop-down.
        Dim Column As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        LookUpGrupa.Properties.Columns.Add(Column)

        LookUpGrupa.EditValue = "%"
    End Sub

    ''' <summary>
    ''' Builds the options list in memory. IDs 0 to 6 must stay in step with the Select Case strings
    ''' in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim Opcije As DataTable
        Opcije = New DataTable("Opcije")
        Opcije.Columns.Add("ID", System.Type.GetType("System.Int16"))
        Opcije.Columns.Add("Naziv", System.Type.GetType("System.String"))

        Dim newRow As DataRow
        newRow = Opcije.NewRow
        newRow.Item("ID") = 0
        newRow.Item("Naziv") = LR(61)
        Opcije.Rows.Add(newRow)

        newRow = Opcije.NewRow
        newRow.Item("ID") = 1
        newRow.Item("Naziv") = LR(62)
        Opcije.Rows.Add(newRow)

        newRow = Opcije.NewRow
        newRow.Item("ID") = 2
        newRow.Item("Naziv") = LR(138)
        Opcije.Rows.Add(newRow)

        newRow = Opcije.NewRow
        newRow.Item("ID") = 3
        newRow.Item("Naziv") = LR(480)
        Opcije.Rows.Add(newRow)

        newRow = Opcije.NewRow
        newRow.Item("ID") = 4
        newRow.Item("Naziv") = LR(2814)
        Opcije.Rows.Add(newRow)

        newRow = Opcije.NewRow
        newRow.Item("ID") = 5
        newRow.Item("Naziv") = LR(1673) & " XLS"
        Opcije.Rows.Add(newRow)

        newRow = Opcije.NewRow
        newRow.Item("ID") = 6
        newRow.Item("Naziv") = LR(1673) & " CSV"
        Opcije.Rows.Add(newRow)

        cboOpcije.Properties.DataSource = Opcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim Column As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(Column)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If Not isLoading Then
            Dim newValue = cboOpcije.EditValue
            If newValue IsNot Nothing Then

                ' EditValue holds the Int16 ID, so ToString turns it into the text "0" to "6" that
                ' the cases compare.
                Select Case newValue.ToString
                    Case "0"
                        SaveUserSettings()
                    Case "1"
                        DeleteUserSettings()
                    Case "2"
                        ' Opens the column chooser to the right of the grid, 300 pixels below its
                        ' top edge.
                        GView.ColumnsCustomization(New System.Drawing.Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
                    Case "3"
                        GView.OptionsView.ColumnAutoWidth = Not GView.OptionsView.ColumnAutoWidth
                    Case "4"
                        Printaj()
                    Case "5"
                        ExportGrida_Excel()
                    Case "6"
                        ExportGrida_CSV()

                End Select
                ' Resetting to Nothing lets the same option be picked again. The reset fires this
                ' handler once more, and the IsNot Nothing check ignores that call.
                cboOpcije.EditValue = Nothing


            End If

        End If

    End Sub

    Private Sub Printaj()
        Dim sTitle As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim Titl As String = Me.Text
        Dim Copy As String = My.Application.Info.Copyright
        Dim PgNum As String = "[Page # of Pages #]"
        Dim UserName As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then
            UserName = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            UserName = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        Dim pageHF As PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, PageHeaderFooter)
        ' Header and footer are cleared first so repeated prints do not pile up footer entries.
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()
        pageHF.Footer.Content.AddRange(New String() {Copy, PgNum, UserName})

        PrintableComponent1.CreateDocument()
        PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub


    ''' <summary>
    ''' Exports the table currently bound to the grid to CSV under the name "Prodaja".
    ''' </summary>
    Private Sub ExportGrida_CSV()
        Dim DT As New DataTable
        Dim Naziv As String = ""

        DT = GControl.DataSource

        Naziv = "Prodaja"
        Export_DT_CSV(DT, Naziv)
        DT.Dispose()
    End Sub

    Private Sub ExportGrida_Excel()
        Dim Mydt As New DataTable
        ' A copy is handed over so the non-modal export form keeps its data even if a later
        ' refresh rebinds the grid.
        Mydt = CType(GControl.DataSource, DataTable).Copy

        Dim newFrm As New ExportToExcelForm
        newFrm.myFileName = "Export_ArtiklProdaja"
        newFrm.inDT = Mydt
        newFrm.Show()

    End Sub

    Private Sub PrintableComponent1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
        ' The title is centered in a band starting at a quarter of the page width plus 140 and
        ' half a page wide. On an 800-unit page that band starts at x=340 and is 400 wide, using
        ' integer division. The company name sits top-left in a 150×25 box.
        Dim reportHeader As TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 140, 0, e.Graph.ClientPageSize.Width \ 2, 40), BorderSide.None)

        reportHeader.Font = New Font("Tahoma", 14, FontStyle.Bold)
        reportHeader.StringFormat = New BrickStringFormat(StringAlignment.Center)
        e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None).Font = New Font("Tahoma", 8.25, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' ForceInitialize makes the grid's columns exist before the XML layout is applied to them.
    ''' Setting keys take the form "UserID|FormName|Size". Any failure reading them is swallowed, so
    ''' the designer's size and position stay in place.
    ''' </summary>
    Private Sub LoadUserSettings()
        'Položaj i širina kolona
        If IO.File.Exists(putDoXML) Then
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value1, GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value1, GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves the grid layout file and three setting records (Size, Location, StartUp) under the
    ''' same key pattern that LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()

        GView.SaveLayoutToXml(putDoXML)

        Dim mySetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySetting.SettingName = "Size"
        mySetting.Value1 = Me.ClientSize.Width
        mySetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(mySetting, GetUser.UserID + "|" + Me.Name.ToString + "|Size")

        mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySetting.SettingName = "Location"
        mySetting.Value1 = Me.Location.X
        mySetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(mySetting, GetUser.UserID + "|" + Me.Name.ToString + "|Location")

        mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySetting.SettingName = "StartUp"
        ' 0 is FormStartPosition.Manual, so the restored Location is honored on the next open.
        mySetting.Value1 = 0
        mySetting.Value2 = 0
        GetUser.UserSettings.Save(mySetting, GetUser.UserID + "|" + Me.Name.ToString + "|StartUp")

    End Sub

    ''' <summary>
    ''' Only the layout file is removed, and the form closes only if that file existed. The saved
    ''' size and location stay stored but are no longer loaded, because LoadUserSettings first
    ''' checks that the file exists.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Switches the partner filter between recipient mode and buyer mode and clears any entered
    ''' partner. The underlined name appears only in buyer mode, the only mode where
    ''' lbnPartner_Click opens the partner card. Font charset 238 is used in both branches.
    ''' </summary>
    Private Sub cePrimalac_CheckedChanged(sender As Object, e As EventArgs) Handles cePrimalac.CheckedChanged
        If cePrimalac.Checked Then
            lblPartner.Text = LR(686)
            lbnPartner.Text = ""
            txtPartner.Text = ""
            colKUPAC.Caption = LR(686)
            lbnPartner.Appearance.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
        Else
            lblPartner.Text = LR(495)
            lbnPartner.Text = ""
            txtPartner.Text = ""
            colKUPAC.Caption = LR(495)
            lbnPartner.Appearance.Font = New Font("Tahoma", 8.25, FontStyle.Underline, GraphicsUnit.Point, CType(238, Byte))
        End If
    End Sub
    Private Sub txtPartner_GotFocus(sender As Object, e As EventArgs) Handles txtPartner.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' An empty code clears the name. A known code shows its name and warning. An unknown code
    ''' opens the picker, which searches by name when the text starts with "-". Cancelling the
    ''' picker clears the field and keeps focus here through e.Cancel.
    ''' </summary>
    Private Sub txtPartner_Validating(sender As Object, e As CancelEventArgs) Handles txtPartner.Validating
        Dim ThisObjekat As DevExpress.XtraEditors.TextEdit = sender
        If ThisObjekat.Text = "" Then
            lbnPartner.Text = ""
            Exit Sub
        End If
        cPartner = New classPartneri(ThisObjekat.Text)
        If cPartner.Naziv <> "" Then
            lbnPartner.Text = cPartner.Naziv
            lblUpozorenje.Text = cPartner.Upozorenje

        Else
            Dim newFrm As New PartneriForm(1)
            If ThisObjekat.Text.StartsWith("-") Then
                newFrm.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            ' The picker reports the chosen partner through PartnerPuniCallBack, which fills the
            ' code, name and warning.
            newFrm.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
            newFrm.PosiljalacVrijednost = ThisObjekat.Text
            If newFrm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                ThisObjekat.Text = ""
                lbnPartner.Text = ""
                e.Cancel = True
            End If
            newFrm.Close()
            newFrm.Dispose()
        End If
        ' Disposed in both branches once the lookup result has been used.
        cPartner.Dispose()
    End Sub
    ''' <summary>
    ''' Of the values the picker supplies, only the code, name and warning are used.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short,
                                    ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String,
                                    ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        txtPartner.Text = PartnerSifra
        lbnPartner.Text = partnerNaziv
        lblUpozorenje.Text = porukaUpozorenja
    End Sub
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus, txtNaziv.GotFocus, txtKataloski.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Every filter is copied into locals on the UI thread, so the background thread never reads
    ''' the controls. myKupac is the inverse of the recipient checkbox.
    ''' </summary>
    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        SetHourGlass(True)
        Dim myGrupa As String = LookUpGrupa.EditValue
        ' "%" (all groups) is sent to the query as "0".
        If myGrupa = "%" Then myGrupa = "0"
        Dim myServisI As New classServisiRM(Me, "Populate", Name)
        Dim mySifra As String = txtSifra.Text
        Dim myKataloski As String = txtKataloski.Text
        Dim myNaziv As String = txtNaziv.Text
        Dim myKnjizeno As Object = rgKnjizeno.EditValue
        Dim myVrstaDok As Object = rgVrstaDok.EditValue
        Dim mySamoValidni As Boolean = ceSamoValidniPredracuni.Checked
        Dim myPartner As String = txtPartner.Text
        Dim myKupac As Boolean = Not cePrimalac.Checked
        Dim myZamjenski As String = txtZamjenski.Text
        populateThread = New Threading.Thread(Sub() myServisI.ProdajaArtiklaAsync(mySifra, myKataloski, myNaziv, myGrupa, myKnjizeno, myVrstaDok, mySamoValidni, myPartner, myKupac, myZamjenski))
        populateThread.IsBackground = True
        populateThread.Name = "Populate"
        populateThread.Start()
    End Sub
    ''' <summary>
    ''' A numeric message is treated as the row count for lblCount. Any other non-empty message is
    ''' shown as a warning. The hourglass is cleared in every case.
    ''' </summary>
    Friend Sub OsvjeziCallBack(xDT As DataTable, sMsg As String)
        GControl.DataSource = xDT
        If Not String.IsNullOrEmpty(sMsg) Then
            If IsNumeric(sMsg) Then
                lblCount.Text = sMsg
            Else
                WarningMessage(sMsg)
            End If
        End If
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Index 0 turns off and disables the valid pro-forma filter, which applies only to the other
    ''' document type.
    ''' </summary>
    Private Sub rgVrstaDok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgVrstaDok.SelectedIndexChanged
        If rgVrstaDok.SelectedIndex = 0 Then
            ceSamoValidniPredracuni.Checked = False
            ceSamoValidniPredracuni.Enabled = False
        Else
            ceSamoValidniPredracuni.Enabled = True
        End If
    End Sub

    Private Sub lbnPartner_Click(sender As Object, e As EventArgs) Handles lbnPartner.Click
        ' The partner card opens only in buyer mode and only for users whose GK right is at least
        ' 1.
        If cePrimalac.Checked Then Exit Sub
        If GetUser.UserRights(gFirmaGUID).GK < 1 Then Exit Sub
        Using NewForm As New PartnerInfoForm
            NewForm.myPosiljalac = KarticePosiljalac.KarticaKupca
            NewForm.myPartner = txtPartner.Text
            NewForm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Plays the cancel sound before closing. The Escape key also comes through here.
    ''' </summary>
    Private Sub btnZatvori_Click(sender As Object, e As EventArgs) Handles btnZatvori.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
