' Lets a touch POS operator review the orders open on one table and then either print an order
' summary or take payment for them. On load, the document type and myNacin decide whether the
' order grid panel or the payment panel shows first. Payment-method check buttons are built from a
' lookup table, and the amount buttons and Preracun keep the paid and change fields in step with
' the bill total that PostaviIznosRacuna reads from the grid. Customer entry fills the shared
' myKupac structure through Validating, KupacLostFocus or the partner picker, and a confirmed
' customer triggers a discount recalculation over the grid's table. Results leave the form only
' through the two callbacks the caller assigns. The Friend fields are read in Load, so they must
' be set before the form is shown.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data


Public Class TouchPlacanjeForm

    ''' <summary>
    ''' Document type chosen by the caller. MaloprodajneFakture, ProizvodneFakture and
    ''' VeleprodajneFakture turn on the payment panel and the payment-method buttons; any other
    ''' value only shows the orders. PreracunSvihPopusta also derives a VrsteSkladista value from
    ''' it.
    ''' </summary>
    Friend myVD As VrsteDokumenata
    ''' <summary>
    ''' Together with mySkladiste, selects which table's orders PopulateGridNarudzbi loads when no
    ''' single-bill table is supplied.
    ''' </summary>
    Friend myBrojStola As Short
    ''' <summary>
    ''' Warehouse passed to the order queries and to the per-item price lookup in
    ''' PreracunSvihPopusta.
    ''' </summary>
    Friend mySkladiste As Short
    Friend myKasa As Short
    ''' <summary>
    ''' Mode from the caller. 3 opens straight on payment and always pays the whole bill. 2 allows a
    ''' split bill. 1 and 2 make PopulateGridNarudzbi build the order ID list. In btnPrint_Click, 2
    ''' and 3 move on to payment, and any other value prints an order summary; it is also handed to
    ''' _SetPlacanjeCallback as a Decimal.
    ''' </summary>
    Friend myNacin As Short

    Friend mySirinaRacuna As Short

    ''' <summary>
    ''' When bJedanRacun is True, the grid shows a copy of this table instead of querying the
    ''' table's orders. After a partial split payment it is replaced with the rows still unpaid, so
    ''' the form can go on with the remainder.
    ''' </summary>
    Friend myDTJednogRacuna As DataTable
    Friend bJedanRacun As Boolean = False

    ''' <summary>
    ''' Comma-separated ID list sent with the results. PopulateGridNarudzbi fills it with RMZ_ID
    ''' values for myNacin 1 or 2. In split mode btnPrintRacun_Click overwrites it with the RMS_ID
    ''' values of the checked rows. For myNacin 3 without a split it stays empty.
    ''' </summary>
    Private nizNarudzbi As String = ""

    ''' <summary>
    ''' Customer data assembled by the partner handlers. Within this form only its Kupac and
    ''' TipPartnera are read, as inputs to the discount policy in PreracunSvihPopusta.
    ''' </summary>
    Private myKupac As modConstants.KupacPrimalacStrukturaPOS
    ''' <summary>
    ''' Partner loaded by Validating from the typed code, then read by KupacLostFocus and Validated.
    ''' Validated disposes it when it is done.
    ''' </summary>
    Private cPartner As classPartneri
    ''' <summary>
    ''' Exists only while the Split button is checked. It adds the "CheckMarkSelection" column that
    ''' PostaviIznosRacuna and btnPrintRacun_Click read to find the rows being paid.
    ''' </summary>
    Private WithEvents selektiranO As GridCheckMarkSelection
    ''' <summary>
    ''' Per-row calculator that PreracunSvihPopusta creates and disposes for each row it
    ''' recalculates.
    ''' </summary>
    Private clSta As classRMSta
    ''' <summary>
    ''' Current payment method: the VM value and NP_TIP type of the checked button. Type 0 is the
    ''' only type the amount buttons act on. Type 1 requires the paid amount to equal the total.
    ''' Type 3 requires a zero payment and a customer.
    ''' </summary>
    Private trenutniNPID As Integer
    Private trenutniNPTip As Short

    ''' <summary>
    ''' Mirrors btnSplitChk. While True, the bill total and the rows sent for payment come only from
    ''' checked grid rows.
    ''' </summary>
    Private isSplit As Boolean = False

    ''' <summary>
    ''' VM of the first NP_TIP 3 method in the sorted lookup. It replaces the chosen method when
    ''' payment is deferred or charged to a room. It stays 0 if the lookup has no type 3 row.
    ''' </summary>
    Private prviVirmanIDZbogOdgodjenog As Integer

    ''' <summary>
    ''' _SetPlacanjeCallback receives the printed order summary from btnPrint_Click, and
    ''' _SetPlacanjeVeciCallback receives the payment from btnPrintRacun_Click. The properties are
    ''' write-only, so the caller can only assign them.
    ''' </summary>
    Private _SetPlacanjeCallback As SetTriStringaDecimalDelegat
    Private _SetPlacanjeVeciCallback As SetPlacanjeVeciDelegat
    Public WriteOnly Property SetPlacanjeCallback() As SetTriStringaDecimalDelegat
        Set(ByVal value As SetTriStringaDecimalDelegat)
            _SetPlacanjeCallback = value
        End Set
    End Property
    Public WriteOnly Property SetPlacanjeVeciCallback() As SetPlacanjeVeciDelegat
        Set(ByVal value As SetPlacanjeVeciDelegat)
            _SetPlacanjeVeciCallback = value
        End Set
    End Property


    Public Sub New()
        InitializeComponent()
        ' Moves the orders panel onto the payment group's position so both occupy the same spot.
        ' Load and the buttons then switch between them by visibility alone.
        pnlNarudzbe.Location = New System.Drawing.Point(GCPlacanje.Location.X, GCPlacanje.Location.Y)
    End Sub
    Private Sub TouchPlacanjeForm_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Resursi()

        lbnKupac.Text = ""
        lbnKupacA.Text = ""

        ' Only the three invoice types take payment. myNacin 3 opens on the payment panel. Other
        ' modes first show the orders, with btnPrint relabelled as the step that continues on to
        ' payment.
        If myVD = VrsteDokumenata.MaloprodajneFakture Or myVD = VrsteDokumenata.ProizvodneFakture Or myVD = VrsteDokumenata.VeleprodajneFakture Then
            If myNacin = 3 Then
                pnlNarudzbe.Visible = False
                ' The grid is filled before PostaviIznosRacuna because the total is read from the
                ' grid's data and footer summary.
                PopulateGridNarudzbi(bJedanRacun)
                PostaviIznosRacuna()
                GCPlacanje.Visible = True
                ' Esc is mapped to the cancel button of whichever panel is visible.
                Me.CancelButton = btnOtkaziRacun
            Else
                PopulateGridNarudzbi(bJedanRacun)
                gView.ExpandAllGroups()
                pnlNarudzbe.Visible = True
                GCPlacanje.Visible = False
                Me.CancelButton = btnOtkazi
                btnPrint.Text = LR(357, 0)
                PostaviIznosRacuna()
                btnDELA.Visible = False
            End If
            ' The payment-method buttons are created only for invoice types; the other document
            ' types never reach the payment panel.
            KreirajKontroleNaPaneluPlacanja()
        Else
            ' Non-invoice documents only browse orders, so splitting is hidden.
            btnSplitChk.Visible = False
            PopulateGridNarudzbi(bJedanRacun)
            gView.ExpandAllGroups()
            GCPlacanje.Visible = False
            pnlNarudzbe.Visible = True
            Me.CancelButton = btnOtkazi
            PostaviIznosRacuna()
        End If
        ' Paid and change start at zero until a payment method or amount button recalculates them.
        ceUplaceno.EditValue = FMDec(0, 2)
        ceKusur.EditValue = FMDec(0, 2)

        ' Without the hotel setting there is no room to charge, so the button is hidden.
        If GL_HOTEL = 0 Then
            btnNaSobu.Visible = False
        End If
        ' "0" means no room has been chosen. btnPrintRacun_Click treats any other value as a room
        ' charge and converts it with CInt, so this label must always hold a whole number.
        lblPossID.Text = "0"
        lblBrojSobe.Text = "0"
    End Sub

    ''' <summary>
    ''' Sets the window title and the column and button captions. Most come from LR lookups, and the
    ''' title uses the same document-type test as Load.
    ''' </summary>
    Private Sub Resursi()
        If myVD = VrsteDokumenata.MaloprodajneFakture Or myVD = VrsteDokumenata.ProizvodneFakture Or myVD = VrsteDokumenata.VeleprodajneFakture Then
            Me.Text = "Plaćanje"
        Else
            Me.Text = "Pregled narudžbi"
        End If
        colRMZ_DOK.Caption = LR(1172)
        colRMS_SIFRA.Caption = LR(181)
        colART_NAZIV.Caption = LR(1118)
        colRMS_IZLAZ.Caption = LR(929)
        colRMS_MPC.Caption = LR(1216)
        colRMS_IZLAZMPV.Caption = LR(709)
        colAGP_NAZIV.Caption = LR(341)

        ' The discount column caption gets " %" appended because RMS_POPUSTPOS holds a percentage.
        colRMS_POPUSTPOS.Caption = LR(1077) + " %"

        Me.chkPoGrupi.Text = "Po Grupama"
        Me.chkPoNaruzbi.Text = "Po Narudžbama"
        colRMZ_POS_STOL.Caption = "Stol"
        colKONOBAR.Caption = "Konobar"

        btnOtkazi.Text = LR(15, 0)
        btnPrint.Text = LR(160, 0)
        GCNacinaPlacanja.Text = LR(1271)
        GCPlacanje.Text = LR(709)
        lblIznosRacuna.Text = LR(940)
        lblUplaćeno.Text = LR(944)
        lblKusur.Text = "Za vratiti"
        btnOtkaziRacun.Text = LR(15, 0)
        btnPrintRacun.Text = LR(160, 0)
        btnPartner.Text = LR(495)
        btnSplitChk.Text = "Split"

        btnPartnerA.Text = LR(495)
    End Sub

    ''' <summary>
    ''' Builds one check button per payment method, sorted by NP_TIP and then by name, and stacks
    ''' them in a column. Each button stores its VM in Tag and its NP_TIP in AccessibleDescription,
    ''' and chkButtons_CheckedChanged reads both back. GroupIndex 0 puts all the buttons in one
    ''' group, so checking one unchecks the rest.
    ''' </summary>
    Private Sub KreirajKontroleNaPaneluPlacanja()
        Dim dtNP As New DataTable("NP")
        ' The empty table created on the previous line is replaced by the lookup result.
        dtNP = classNaciniPlacanja.PopulateRepositoryLookUpNacinPlacanja()
        Dim dv As New DataView(dtNP)
        ' Sorting by NP_TIP first puts the type 0 methods at the top, so the pre-checked method is
        ' also the first button.
        dv.Sort = "NP_TIP,DM"

        Me.GCNacinaPlacanja.SuspendLayout()

        Dim jesamnovcanessilati As Boolean = False
        Dim jesamvirmannessilati As Boolean = False

        For I As Integer = 0 To dv.Count - 1

            ' chkButton is a form-level field reused as the loop variable. Each pass creates a new
            ' button, and after the loop the field refers to the last one.
            chkButton = New DevExpress.XtraEditors.CheckButton()
            Me.GCNacinaPlacanja.Controls.Add(chkButton)

            chkButton.GroupIndex = 0
            ' PosY spaces the buttons one row apart; see the worked numbers there.
            chkButton.Location = New System.Drawing.Point(6, PosY(I, False))
            chkButton.Name = "chkBtn_" & I
            chkButton.Size = New System.Drawing.Size(135, 50)
            chkButton.TabIndex = I
            chkButton.TabStop = True
            chkButton.Tag = dv.Item(I).Item("VM")
            chkButton.AccessibleDescription = dv.Item(I).Item("NP_TIP")

            chkButton.Text = dv.Item(I).Item("DM")
            ' The first type 0 method is checked at creation and recorded as the current method
            ' directly, so the form opens with a usable cash method selected.
            If dv.Item(I).Item("NP_TIP") = 0 Then
                If Not jesamnovcanessilati Then
                    jesamnovcanessilati = True
                    chkButton.Checked = True
                    trenutniNPID = dv.Item(I).Item("VM")
                    trenutniNPTip = 0
                End If
            End If

            ' Remembers the first type 3 method so that deferred and room payments have a method
            ' ID to send.
            If dv.Item(I).Item("NP_TIP") = 3 Then
                If Not jesamvirmannessilati Then
                    prviVirmanIDZbogOdgodjenog = dv.Item(I).Item("VM")
                    jesamvirmannessilati = True
                End If
            End If

            chkButton.LookAndFeel.UseDefaultLookAndFeel = True
            chkButton.LookAndFeel.UseWindowsXPTheme = False
            chkButton.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin

            ' The handler is attached after Checked is set. The initial pre-check therefore does
            ' not call Preracun, which would overwrite the paid field with the total.
            AddHandler chkButton.CheckedChanged, AddressOf chkButtons_CheckedChanged

        Next

        Me.GCNacinaPlacanja.ResumeLayout(False)
        Me.GCNacinaPlacanja.PerformLayout()
    End Sub

    Dim chkButton As DevExpress.XtraEditors.CheckButton
    ''' <summary>
    ''' Gives the top coordinate of row Red: 56 pixels per row (a 50-pixel button plus a 6-pixel
    ''' gap), starting 26 pixels down. Row 2 gives 2*56+26 = 138, and with isLabla set it gives 141.
    ''' </summary>
    Private Function PosY(ByVal Red As Short, Optional ByVal isLabla As Boolean = False) As Integer
        Dim vracam As Integer = Red * 56 + 26
        If isLabla Then vracam += 3

        Return vracam
    End Function

    ''' <summary>
    ''' Makes the clicked button's method current by reading back the ID and type that
    ''' KreirajKontroleNaPaneluPlacanja stored on it. Types other than 0 to 3 leave the paid and
    ''' change fields untouched.
    ''' </summary>
    Private Sub chkButtons_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mojButton As DevExpress.XtraEditors.CheckButton = CType(sender, DevExpress.XtraEditors.CheckButton)
        trenutniNPID = mojButton.Tag
        trenutniNPTip = mojButton.AccessibleDescription
        ' For a total of 12.50, types 0 and 1 set paid to 12.50 and change to 0.00. Types 2 and 3
        ' set paid to 0.00 and change to -12.50.
        Select Case trenutniNPTip
            Case 0, 1
                'kartice, mora biti uplaćeno 0 i interpretira se da je tačno iznos, u suprotnom se postavi uplaćeno na iznos računa
                Preracun(ceIznosRacuna.EditValue, True)

            Case 2, 3
                'bon i virman, mora biti uplaćeno 0
                Preracun(0, True)

        End Select
    End Sub

    ''' <summary>
    ''' Loads the rows to show: a copy of the caller's single-bill table, or the table's orders from
    ''' the local SQL store or from the main query depending on POSKasaLokalniSQL.
    ''' </summary>
    Private Sub PopulateGridNarudzbi(ByVal samoJedanRacun As Boolean)
        Dim dtb As New DataTable("Narudzbe")
        If samoJedanRacun Then
            ' A copy is bound so that discount recalculation and the row moves during a split do
            ' not alter the caller's table directly.
            dtb = myDTJednogRacuna.Copy
        Else
            If POSKasaLokalniSQL Then
                dtb = classPOSKasa.POS_NarudzbeZaStol_LokalniSQL_LINQ(mySkladiste, myBrojStola)
            Else
                dtb = classPOSKasa.POS_NarudzbeZaStol(mySkladiste, myBrojStola)
            End If

        End If
        ' Collects the RMZ_ID values for modes 1 and 2, skipping a value only when it repeats the
        ' previous row's. Rows arriving as 7, 7, 9 give "7,9". The list is only free of duplicates
        ' when each order's rows are adjacent.
        If myNacin = 1 Or myNacin = 2 Then
            Dim sbNizRMZID As New System.Text.StringBuilder()
            Dim povratnaVrijednost As Integer = -1
            For I As Integer = 0 To dtb.Rows.Count - 1
                If povratnaVrijednost <> dtb.Rows(I)("RMZ_ID") Then
                    povratnaVrijednost = dtb.Rows(I)("RMZ_ID")
                    If sbNizRMZID.Length = 0 Then
                        sbNizRMZID.Append(dtb.Rows(I)("RMZ_ID"))
                    Else
                        sbNizRMZID.Append("," & dtb.Rows(I)("RMZ_ID"))
                    End If
                End If
            Next
            nizNarudzbi = sbNizRMZID.ToString
        End If
        ' The grid's data source is the single table that every later step reads and edits through
        ' GCC.DataSource.
        GCC.DataSource = dtb
        dtb.Dispose()
    End Sub

    ''' <summary>
    ''' Groups and sorts the grid by AGP_NAZIV. btnPrint_Click reads the grid rows in view order and
    ''' starts a new header whenever the group value changes, so this grouping shapes the printed
    ''' summary.
    ''' </summary>
    Private Sub chkPoGrupi_Click(sender As System.Object, e As System.EventArgs) Handles chkPoGrupi.Click
        colAGP_NAZIV.GroupIndex = 0
        Dim gsiArray(0) As DevExpress.XtraGrid.Columns.GridColumnSortInfo
        gsiArray(0) = New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colAGP_NAZIV, DevExpress.Data.ColumnSortOrder.Ascending)
        gView.SortInfo.ClearAndAddRange(gsiArray, 1)
    End Sub

    Private Sub chkPoNaruzbi_Click(sender As System.Object, e As System.EventArgs) Handles chkPoNaruzbi.Click
        ' Same as chkPoGrupi_Click but by the RMZ_DOK order document, which btnPrint_Click uses
        ' when chkPoNaruzbi is checked.
        colRMZ_DOK.GroupIndex = 0

        Dim gsiArray(0) As DevExpress.XtraGrid.Columns.GridColumnSortInfo
        gsiArray(0) = New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Ascending)
        gView.SortInfo.ClearAndAddRange(gsiArray, 1)
    End Sub

    ''' <summary>
    ''' Closes without invoking any callback, so the caller receives no result from this form.
    ''' </summary>
    Private Sub btnOtkazi_Click(sender As System.Object, e As System.EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnOtkaziRacun_Click(sender As System.Object, e As System.EventArgs) Handles btnOtkaziRacun.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates the payment and hands it to _SetPlacanjeVeciCallback. Each failed check shows a
    ''' warning and sets DialogResult to None, so the form stays open for correction.
    ''' </summary>
    Private Sub btnPrintRacun_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintRacun.Click
        ' A deferred payment is refused unless the firm has a transitional customer account
        ' configured.
        If Me.btnOdgodjenoChk.Checked AndAlso String.IsNullOrEmpty(GetFirma.KontoKupcaPrelazni) Then
            WarningMessage(LR(2857))
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If


        ' With a card method the paid amount must equal the bill total exactly. Selecting a type 1
        ' button already sets it so, and a later manual change makes the check fail.
        If trenutniNPTip = 1 AndAlso ceUplaceno.EditValue <> ceIznosRacuna.EditValue Then
            WarningMessage("Način plaćanja karticom podrazumjeva da je iznos uplate isti kao iznos računa!" & vbCrLf & LR(1805))
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        ' Type 3 is booked with nothing paid in cash, and it also needs a customer code on the
        ' payment panel.
        If trenutniNPTip = 3 AndAlso ceUplaceno.EditValue <> 0 Then
            WarningMessage("Odabrali ste virmansko plaćanje!" & vbCrLf & "Poništite iznos uplate kako bi mogli nastaviti")
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        If trenutniNPTip = 3 AndAlso String.IsNullOrEmpty(txtKupacA.Text) Then
            WarningMessage("Odabrali ste virmanko plaćanje a niste odabrali kupca." & vbCrLf & "Printanje nije moguće!")
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        ' A deferred payment also needs a customer code.
        If btnOdgodjenoChk.Checked AndAlso String.IsNullOrEmpty(txtKupacA.Text) Then
            WarningMessage("Odgođeno plaćanje ne može bez odabranog kupca!")
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        Dim tempDTR As DataRow
        Dim dtRacun As New DataTable("Racun")
        Dim dtNarudzbe As New DataTable("Narudzbe")
        Dim sbNizRMSID = New System.Text.StringBuilder()
        Dim sbNizRMZID = New System.Text.StringBuilder()
        Dim nizRMZIDostalihNarudzbi As String = String.Empty

        ' In split mode the checked rows become the bill (dtRacun) and the unchecked rows are kept
        ' for later (dtNarudzbe). Both start as empty clones of the grid table so imported rows
        ' keep the same columns. The RMS_ID and RMZ_ID lists get one entry per checked row, so two
        ' checked items of order 7 add "7,7".
        If isSplit Then
            dtRacun = CType(GCC.DataSource, DataTable).Clone
            dtNarudzbe = CType(GCC.DataSource, DataTable).Clone
            ' With nothing checked there is no bill to pay, so the method warns and stops.
            Dim selektirano As Integer = Me.selektiranO.SelectedCount
            If selektirano = 0 Then
                WarningMessage(LR(175))
                Exit Sub
            End If
            For i As Integer = 0 To Me.gView.RowCount - 1
                tempDTR = gView.GetDataRow(i)
                Dim v As Object = gView.GetRowCellValue(i, "CheckMarkSelection")
                If Not IsNothing(v) Then
                    If CType(v, Boolean) Then
                        dtRacun.ImportRow(tempDTR)
                        If sbNizRMSID.Length = 0 Then
                            sbNizRMSID.Append(tempDTR("RMS_ID"))
                            sbNizRMZID.Append(tempDTR("RMZ_ID"))
                        Else
                            sbNizRMSID.Append("," & tempDTR("RMS_ID"))
                            sbNizRMZID.Append("," & tempDTR("RMZ_ID"))
                        End If

                    Else
                        dtNarudzbe.ImportRow(tempDTR)

                    End If
                End If
            Next
            ' In split mode nizNarudzbi now carries item (RMS_ID) values, not order IDs.
            If sbNizRMSID.Length > 0 Then
                nizNarudzbi = sbNizRMSID.ToString
                nizRMZIDostalihNarudzbi = sbNizRMZID.ToString()
            End If
        Else
            ' Without a split the whole grid table is the bill, and the order list goes out
            ' unchanged.
            dtRacun = CType(GCC.DataSource, DataTable).Copy
            nizRMZIDostalihNarudzbi = nizNarudzbi
        End If

        Dim odgodjenoPlacanje As Boolean = btnOdgodjenoChk.Checked

        ' A room charge always forces deferred payment, and the deferred checkbox does the same:
        ' type 3, the first transfer method's ID and nothing paid. These overrides run after the
        ' checks above, so those checks see the method chosen on screen, not type 3.
        If Me.lblPossID.Text <> "0" Then
            odgodjenoPlacanje = True
            trenutniNPTip = 3
            trenutniNPID = prviVirmanIDZbogOdgodjenog
            ceUplaceno.EditValue = FMDec(0, 2)
        ElseIf odgodjenoPlacanje Then
            trenutniNPTip = 3
            trenutniNPID = prviVirmanIDZbogOdgodjenog
            ceUplaceno.EditValue = FMDec(0, 2)
        End If

        ' If no callback was assigned, nothing is sent and DialogResult is left as it is.
        If Not (_SetPlacanjeVeciCallback Is Nothing) Then
            If myNacin = 3 Then 'cijeli racun redom
                ' Mode 3 sends an empty order list and flags the payment as the whole bill.
                _SetPlacanjeVeciCallback.Invoke(txtKupacA.Text, "", True, trenutniNPID, trenutniNPTip, ceUplaceno.EditValue, ceIznosRacuna.EditValue, dtRacun, odgodjenoPlacanje, CInt(Me.lblPossID.Text), Me.lblBrojSobe.Text)

                Me.DialogResult = DialogResult.OK
            Else
                If myNacin = 2 Then 'može se razdvojiti na račune
                    'postavljam šta tretiram kao cijeli račun
                    If dtRacun.Rows.Count = CType(GCC.DataSource, DataTable).Rows.Count Then
                        _SetPlacanjeVeciCallback.Invoke(txtKupacA.Text, nizRMZIDostalihNarudzbi, True, trenutniNPID, trenutniNPTip, ceUplaceno.EditValue, ceIznosRacuna.EditValue, dtRacun, odgodjenoPlacanje, CInt(Me.lblPossID.Text), Me.lblBrojSobe.Text)
                        Me.DialogResult = DialogResult.OK
                    Else
                        ' A partial payment is sent with the whole-bill flag False. The unchecked
                        ' rows then become the new single-bill table, the grid reloads from it,
                        ' and the form returns to the orders panel with DialogResult None. For
                        ' example, if 2 of 5 rows are paid, the grid shows the other 3. In mode 2
                        ' the reload also rebuilds nizNarudzbi from those rows.
                        _SetPlacanjeVeciCallback.Invoke(txtKupacA.Text, nizNarudzbi, False, trenutniNPID, trenutniNPTip, ceUplaceno.EditValue, ceIznosRacuna.EditValue, dtRacun, odgodjenoPlacanje, CInt(Me.lblPossID.Text), Me.lblBrojSobe.Text)
                        If Not myDTJednogRacuna Is Nothing Then
                            myDTJednogRacuna.Clear()
                            myDTJednogRacuna.Dispose()
                        End If
                        myDTJednogRacuna = dtNarudzbe.Copy()

                        PopulateGridNarudzbi(True)
                        gView.ExpandAllGroups()
                        pnlNarudzbe.Visible = True
                        GCPlacanje.Visible = False
                        Me.CancelButton = btnOtkazi
                        btnPrint.Text = LR(357, 0)
                        PostaviIznosRacuna()
                        btnDELA.Visible = False
                        dtNarudzbe.Dispose()
                        Me.DialogResult = Windows.Forms.DialogResult.None
                    End If
                Else
                    ' Mode 1 and any other mode pay the whole grid with the RMZ_ID list built at
                    ' load.
                    _SetPlacanjeVeciCallback.Invoke(txtKupacA.Text, nizNarudzbi, True, trenutniNPID, trenutniNPTip, ceUplaceno.EditValue, ceIznosRacuna.EditValue, dtRacun, odgodjenoPlacanje, CInt(Me.lblPossID.Text), Me.lblBrojSobe.Text)

                    Me.DialogResult = DialogResult.OK
                End If


            End If
        End If


    End Sub

    ''' <summary>
    ''' In modes 2 and 3 this button only switches to the payment panel and recomputes the total,
    ''' which in split mode covers just the rows checked so far. In other modes it builds a text
    ''' summary of the grid in its current order and sends it through _SetPlacanjeCallback.
    ''' </summary>
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        If myNacin = 2 Or myNacin = 3 Then
            pnlNarudzbe.Visible = False
            GCPlacanje.Visible = True
            Me.CancelButton = btnOtkaziRacun
            PostaviIznosRacuna()
        Else

            Dim sbNarudzba As New System.Text.StringBuilder()
            Dim str_grupa As String = String.Empty
            Dim i As Integer
            Dim iznosRacuna As Decimal = 0
            Dim j As Integer
            ' The print width comes from the register's primary port prefix, compared in lower
            ' case. "lpt", "c:" or "com" give type 1 and 40 columns. "local" or "fisk" give type 2
            ' and 34 columns. Anything else gives type 0 and 42 columns.
            Dim primarniPort As String = GetKasa.PrimarniPort
            Dim VrstaStampača As Short = 2
            Dim SirinaStampe As Short
            Dim brRazmaka As Integer = 0

            If primarniPort.ToLower.StartsWith("lpt") Or primarniPort.ToLower.StartsWith("c:") Or primarniPort.ToLower.StartsWith("com") Then
                VrstaStampača = 1
                SirinaStampe = 40
            Else
                If primarniPort.ToLower.StartsWith("local") Or primarniPort.ToLower.StartsWith("fisk") Then
                    VrstaStampača = 2
                    SirinaStampe = 34
                Else
                    VrstaStampača = 0
                    SirinaStampe = 42
                End If
            End If

            ' A header line is written whenever the order document differs from the previous
            ' row's, so each group is printed once only if its rows are adjacent in the view.
            If Me.chkPoNaruzbi.Checked Then
                For i = 0 To Me.gView.RowCount - 1
                    If gView.IsValidRowHandle(i) Then
                        If str_grupa <> gView.GetRowCellValue(i, Me.colRMZ_DOK) Then
                            str_grupa = gView.GetRowCellValue(i, Me.colRMZ_DOK)
                            sbNarudzba.AppendLine("Narudzba: " & gView.GetRowCellValue(i, Me.colRMZ_DOK))
                            ' With POSKasaPuneNarudzbe each item gets a name line and a quantity,
                            ' price and amount line, and a total follows. Without it each item is
                            ' one line with name and quantity only.
                            If POSKasaPuneNarudzbe Then
                                sbNarudzba.Append("Artikal" & vbCrLf)
                                ' The header fills the width exactly: "Količina" (8) + 10 spaces +
                                ' "Cijena" (6) + padding + "Iznos" (5). At 40 columns the padding
                                ' is 40-29 = 11.
                                sbNarudzba.Append("Količina" & Space(10) & "Cijena" & Space(SirinaStampe - 8 - 10 - 6 - 5) & "Iznos" & vbCrLf)
                            Else
                                sbNarudzba.Append("Artikal" & vbCrLf)
                            End If
                        End If
                        If POSKasaPuneNarudzbe Then
                            sbNarudzba.Append(YXFisk(gView.GetRowCellValue(i, Me.colART_NAZIV), 33) & vbCrLf)
                            ' Quantity is right-aligned in 8 columns, so "2.00" gets 4 leading
                            ' spaces. Each padding is clamped at 0 because Space rejects negative
                            ' counts; a value too long for its field widens the line.
                            brRazmaka = 8 - Len(FMDec(gView.GetRowCellValue(i, Me.colRMS_IZLAZ), 2).ToString)
                            If brRazmaka < 0 Then brRazmaka = 0
                            sbNarudzba.Append(Space(brRazmaka) & FMDec(gView.GetRowCellValue(i, Me.colRMS_IZLAZ), 2))
                            ' Five characters ("    *") separate quantity from price, and the
                            ' price is right-aligned in the next 11 columns.
                            sbNarudzba.Append(Space(4) & "*")
                            brRazmaka = 11 - Len(FMDec(gView.GetRowCellValue(i, Me.colRMS_MPC), 2).ToString)
                            If brRazmaka < 0 Then brRazmaka = 0
                            sbNarudzba.Append(Space(brRazmaka) & FMDec(gView.GetRowCellValue(i, Me.colRMS_MPC), 2))
                            ' The amount padding is width - 24 - its length, so the line ends
                            ' exactly at the print width: 8 + 5 + 11 + padding + length. At 40
                            ' columns, "25.00" gets 11 spaces.
                            brRazmaka = SirinaStampe - 8 - 10 - 6 - Len(FMDec(gView.GetRowCellValue(i, Me.colRMS_IZLAZMPV), 2).ToString)
                            If brRazmaka < 0 Then brRazmaka = 0
                            sbNarudzba.Append(Space(brRazmaka) & FMDec(gView.GetRowCellValue(i, Me.colRMS_IZLAZMPV), 2) & vbCrLf)
                            ' The printed total adds up each row's amount after rounding to 2
                            ' decimals, the same values shown on the lines.
                            iznosRacuna += FMDec(gView.GetRowCellValue(i, Me.colRMS_IZLAZMPV), 2)
                        Else
                            sbNarudzba.AppendLine(" " & YXFisk(OcistiNazivZaFiskalne(gView.GetRowCellValue(i, Me.colART_NAZIV)), 25) & " " & FMDec(gView.GetRowCellValue(i, Me.colRMS_IZLAZ), 2))
                        End If
                    End If
                Next
                If POSKasaPuneNarudzbe Then
                    ' Types 0 and 1 get a full-width line of dashes. Type 2 gets alternating "."
                    ' and " " starting with ".", which at 34 columns is 17 dots.
                    If VrstaStampača = 0 Or VrstaStampača = 1 Then
                        sbNarudzba.Append("-"c, SirinaStampe)
                        sbNarudzba.Append(Environment.NewLine)
                    Else
                        str_grupa = String.Empty
                        For j = 1 To SirinaStampe
                            If j Mod 2 = 0 Then
                                str_grupa &= " "
                            Else
                                str_grupa &= "."
                            End If
                        Next j
                        sbNarudzba.AppendLine(str_grupa)
                    End If
                    ' "TOTAL:" takes 6 columns and the amount is padded to end at the print width.
                    ' At 34 columns, "37.50" gets 34-6-5 = 23 spaces.
                    brRazmaka = SirinaStampe - 6 - Len(FMDec(iznosRacuna, 2).ToString)
                    sbNarudzba.Append("TOTAL:" & Space(brRazmaka) & FMDec(iznosRacuna, 2) & Environment.NewLine)
                End If

            Else
                ' Same layout as the by-order branch, but headers follow the AGP_NAZIV group.
                For i = 0 To Me.gView.RowCount - 1
                    If gView.IsValidRowHandle(i) Then
                        If str_grupa <> gView.GetRowCellValue(i, colAGP_NAZIV) Then
                            str_grupa = gView.GetRowCellValue(i, colAGP_NAZIV)

                            sbNarudzba.AppendLine("Grupa: " & YXFisk(OcistiNazivZaFiskalne(gView.GetRowCellValue(i, colAGP_NAZIV)), 23))
                            If POSKasaPuneNarudzbe Then
                                sbNarudzba.Append("Artikal" & vbCrLf)
                                sbNarudzba.Append("Količina" & Space(10) & "Cijena" & Space(SirinaStampe - 8 - 10 - 6 - 5) & "Iznos" & vbCrLf)
                            Else
                                sbNarudzba.Append("Artikal" & vbCrLf)
                            End If
                        End If
                        If POSKasaPuneNarudzbe Then
                            sbNarudzba.Append(YXFisk(gView.GetRowCellValue(i, colART_NAZIV), 33) & vbCrLf)
                            brRazmaka = 8 - Len(FMDec(gView.GetRowCellValue(i, colRMS_IZLAZ), 2).ToString)
                            If brRazmaka < 0 Then brRazmaka = 0
                            sbNarudzba.Append(Space(brRazmaka) & FMDec(gView.GetRowCellValue(i, colRMS_IZLAZ), 2))
                            sbNarudzba.Append(Space(4) & "*")
                            brRazmaka = 11 - Len(FMDec(gView.GetRowCellValue(i, colRMS_MPC), 2).ToString)
                            If brRazmaka < 0 Then brRazmaka = 0
                            sbNarudzba.Append(Space(brRazmaka) & FMDec(gView.GetRowCellValue(i, colRMS_MPC), 2))

                            brRazmaka = SirinaStampe - 8 - 10 - 6 - Len(FMDec(gView.GetRowCellValue(i, colRMS_IZLAZMPV), 2).ToString)
                            If brRazmaka < 0 Then brRazmaka = 0
                            sbNarudzba.Append(Space(brRazmaka) & FMDec(gView.GetRowCellValue(i, colRMS_IZLAZMPV), 2) & vbCrLf)
                            iznosRacuna += FMDec(gView.GetRowCellValue(i, colRMS_IZLAZMPV), 2)
                        Else
                            sbNarudzba.AppendLine(" " & YXFisk(OcistiNazivZaFiskalne(gView.GetRowCellValue(i, colART_NAZIV)), 25) & " " & FMDec(gView.GetRowCellValue(i, colRMS_IZLAZ), 2))
                        End If

                    End If
                Next
                If POSKasaPuneNarudzbe Then
                    If VrstaStampača = 0 Or VrstaStampača = 1 Then
                        sbNarudzba.Append("-"c, SirinaStampe)
                        sbNarudzba.Append(Environment.NewLine)
                    Else
                        str_grupa = String.Empty
                        For j = 1 To SirinaStampe
                            If j Mod 2 = 0 Then
                                str_grupa &= " "
                            Else
                                str_grupa &= "."
                            End If
                        Next j
                        sbNarudzba.AppendLine(str_grupa)
                    End If

                    brRazmaka = SirinaStampe - 6 - Len(FMDec(iznosRacuna, 2).ToString)
                    sbNarudzba.Append("TOTAL:" & Space(brRazmaka) & FMDec(iznosRacuna, 2) & Environment.NewLine)
                End If

            End If

            If Not (_SetPlacanjeCallback Is Nothing) Then
                ' Sends the order list, the summary text, the trimmed customer code and the mode
                ' as a Decimal. The form closes with OK only when the callback is assigned.
                _SetPlacanjeCallback.Invoke(nizNarudzbi, sbNarudzba.ToString(), txtKupac.Text.Trim(), CDec(myNacin))
                Me.DialogResult = DialogResult.OK
            End If
        End If


    End Sub

    ''' <summary>
    ''' Amount buttons add their tag value to the current payment and never clear it first. They act
    ''' only while a type 0 method is selected. For example, with a total of 17.30, buttons tagged
    ''' "20" and "05" give paid 20.50 and change 3.20.
    ''' </summary>
    Private Sub btnNovac_Click(sender As System.Object, e As System.EventArgs) Handles btn1.Click, btn2.Click, btn5.Click, btn10.Click, btn20.Click, btn50.Click, btn100.Click, btn200.Click, btn005.Click, btn01.Click, btn02.Click, btn05.Click
        'bilo kakvi novac, nastavi sa svime kako jeste
        If trenutniNPTip <> 0 Then
            Exit Sub
        End If
        Dim mojButton As DevExpress.XtraEditors.SimpleButton = CType(sender, DevExpress.XtraEditors.SimpleButton)
        Preracun(mojButton.Tag, False)
    End Sub

    Private Sub btnDEL_Click(sender As System.Object, e As System.EventArgs) Handles btnDEL.Click
        ' Clears both fields. Change shows 0.00 even though the bill is unpaid, until the next
        ' recalculation.
        ceUplaceno.EditValue = FMDec(0, 2)
        ceKusur.EditValue = FMDec(0, 2)
    End Sub

    ''' <summary>
    ''' Coin buttons carry tags with a leading zero ("05" is 0.50, "02" is 0.20, "01" is 0.10, "005"
    ''' is 0.05) because CDec("05") would read as 5. Any other string that starts with "0" is added
    ''' as its value, so the "0" passed by txtKupac_Validated adds nothing and only recomputes the change.
    ''' </summary>
    Private Sub Preracun(ByVal dodajIznos As String, ByVal bSaBrisanjem As Boolean)
        ' Starts from the amount already shown, so successive button presses add up.
        Dim myuplaceno As Decimal = ceUplaceno.EditValue

        ' Payment-method changes pass True so the new amount replaces what was entered instead of
        ' adding to it.
        If bSaBrisanjem Then myuplaceno = 0

        If dodajIznos.StartsWith("0") Then
            Select Case dodajIznos
                Case "05" : myuplaceno += CDec(0.5)
                Case "02" : myuplaceno += CDec(0.2)
                Case "01" : myuplaceno += CDec(0.1)
                Case "005" : myuplaceno += CDec(0.05)
                Case Else : myuplaceno += CDec(dodajIznos)
            End Select
        Else
            myuplaceno += CDec(dodajIznos)
        End If

        Dim myKusur As Decimal
        ' Change is negative while underpaid: paid 10.00 on a total of 12.50 gives -2.50.
        myKusur = myuplaceno - ceIznosRacuna.EditValue

        ' Both values are rounded to 2 decimals by FMDec before display, and later checks compare
        ' these displayed values.
        ceUplaceno.EditValue = FMDec(myuplaceno, 2)
        ceKusur.EditValue = FMDec(myKusur, 2)

    End Sub

    ''' <summary>
    ''' Both this and btnDELA clear the two customer code and name pairs and return myKupac to the
    ''' firm's generic retail partner.
    ''' </summary>
    Private Sub btnBrisiParntera_Click(sender As System.Object, e As System.EventArgs) Handles btnBrisiParntera.Click
        txtKupac.Text = ""
        lbnKupac.Text = ""
        txtKupacA.Text = ""
        lbnKupacA.Text = ""
        PostaviPraznogKupca()
    End Sub

    Private Sub btnDELA_Click(sender As System.Object, e As System.EventArgs) Handles btnDELA.Click
        txtKupac.Text = ""
        lbnKupac.Text = ""
        txtKupacA.Text = ""
        lbnKupacA.Text = ""
        PostaviPraznogKupca()
    End Sub
    ''' <summary>
    ''' Opens the partner picker. While it is open, PartnerPuniCallBack fills the code and name
    ''' fields. On OK the partner is reloaded from the code it wrote, so cPartner and Primalac
    ''' describe the chosen partner. On cancel the four text fields are cleared.
    ''' </summary>
    Private Sub btnPartner_Click(sender As System.Object, e As System.EventArgs) Handles btnPartner.Click, btnPartnerA.Click
        Dim PartnerForma As New PartneriForm(1)
        PartnerForma.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf Me.PartnerPuniCallBack)
        PartnerForma.PosiljalacVrijednost = "+"

        If PartnerForma.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            cPartner = New classPartneri(CStr(txtKupac.Text))
            myKupac.Primalac = CStr(txtKupac.Text)
            myKupac.PrimalacOpis = cPartner.PuniOpisPrimaoca
        Else
            txtKupac.Text = String.Empty
            lbnKupac.Text = String.Empty
            txtKupacA.Text = ""
            lbnKupacA.Text = ""
        End If

        PartnerForma.Close()
        PartnerForma.Dispose()
    End Sub

    Private oldKupac As String
    ''' <summary>
    ''' Selects the whole code when the field gets focus, so typing replaces it instead of
    ''' appending.
    ''' </summary>
    Private Sub txtKupac_GotFocus(sender As Object, e As System.EventArgs) Handles txtKupac.GotFocus, txtKupacA.GotFocus
        oldKupac = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Runs only after Validating accepted the code. It copies address and tax data from the
    ''' partner loaded there into myKupac, reprices the rows for this customer and recomputes the
    ''' change, then disposes that partner.
    ''' </summary>
    Private Sub txtKupac_Validated(sender As Object, e As System.EventArgs) Handles txtKupac.Validated, txtKupacA.Validated
        If Not String.IsNullOrEmpty(CType(sender, TextEdit).Text) Then

            myKupac.DrzavaKupac = cPartner.DrzavaPartnera
            myKupac.JIB = cPartner.JIB
            myKupac.PIB = cPartner.PIB_LK
            myKupac.ZIP = cPartner.Zip
            myKupac.Adresa = cPartner.Ulica
            myKupac.Grad = cPartner.GradIme
            myKupac.TipPartnera = cPartner.TipPartnera
            PreracunSvihPopusta()
            Preracun(0, False)
        End If

        If cPartner IsNot Nothing Then cPartner.Dispose()
    End Sub

    ''' <summary>
    ''' A non-empty code is looked up and checked by KupacLostFocus. A rejected code resets the
    ''' generic customer and cancels validation, so focus stays in the field. An empty code means
    ''' the generic customer and is accepted.
    ''' </summary>
    Private Sub txtKupac_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKupac.Validating, txtKupacA.Validating
        Dim txtbox As TextEdit = CType(sender, TextEdit)
        If Not String.IsNullOrEmpty(txtbox.Text) Then

            cPartner = New classPartneri(CStr(txtbox.Text))

            If Not Me.KupacLostFocus(CStr(txtbox.Text)) Then
                PostaviPraznogKupca()
                e.Cancel = True
            End If

        Else
            PostaviPraznogKupca()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the code leads to an accepted partner. A known partner (non-empty Naziv)
    ''' is accepted unless it is barred from invoices. When UnosPartnera is 1 and the partner has a
    ''' CentralaKupca value, that bar is not checked. An unknown code opens the picker. Every
    ''' accepted code passes through the common block at the end, which sets DPO and account again.
    ''' </summary>
    Private Function KupacLostFocus(ByVal Sifra As String) As Boolean
        Dim isVrijednostDobrodosla = True

        If Not String.IsNullOrEmpty(cPartner.Naziv) Then
            If GetKasa.UnosPartnera = 1 Then

                ' With an empty CentralaKupca the partner is checked against the invoice bar, as
                ' in the branch for other UnosPartnera settings.
                If cPartner.CentralaKupca = "" Then
                    If cPartner.IsZabranjeneFakture Then
                        WarningMessage(LR(2551))
                        txtKupac.Text = ""
                        lbnKupac.Text = ""
                        txtKupacA.Text = ""
                        lbnKupacA.Text = ""
                        isVrijednostDobrodosla = False

                    Else

                        ' Both the order-panel and payment-panel fields get the partner's stored
                        ' code and name, so whichever panel is shown displays the same customer.
                        txtKupac.Text = cPartner.Sifra
                        txtKupacA.Text = cPartner.Sifra
                        lbnKupac.Text = cPartner.Naziv
                        lbnKupacA.Text = cPartner.Naziv
                        myKupac.ObrJedPartner = cPartner.ObrJed
                        myKupac.Primalac = Sifra
                        myKupac.PrimalacOpis = cPartner.PuniOpisPrimaoca
                        myKupac.NazivKupca = cPartner.Naziv
                        myKupac.Kupac = Sifra
                        myKupac.DPOKupac = cPartner.DogovoreniDPO
                        myKupac.DrzavaKupac = cPartner.DrzavaPartnera
                        myKupac.KnjigaKIFKupac = cPartner.PDVKnjigaKIF
                        myKupac.TipPartnera = cPartner.TipPartnera
                        ' The customer account is one of four: TIP "254" in the firm's country
                        ' gives KontoKupacBHPravno and abroad gives KontoKupacSTPravno; any other
                        ' TIP gives KontoKupacBHFizicko at home and KontoKupacSTFizicko abroad.
                        If cPartner.TIP = "254" Then
                            If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                                myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                            Else
                                myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                            End If
                        Else
                            If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                                myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                            Else
                                myKupac.KontoPar = GetFirma.KontoKupacSTFizicko
                            End If
                        End If

                        myKupac.KupacUpozorenje = cPartner.Upozorenje
                    End If
                Else
                    ' When the partner has a CentralaKupca value it is accepted without the
                    ' invoice-bar check, and the same fields are filled.
                    txtKupac.Text = cPartner.Sifra
                    txtKupacA.Text = cPartner.Sifra
                    lbnKupac.Text = cPartner.Naziv
                    lbnKupacA.Text = cPartner.Naziv

                    myKupac.ObrJedPartner = cPartner.ObrJed
                    myKupac.Primalac = Sifra
                    myKupac.PrimalacOpis = cPartner.PuniOpisPrimaoca
                    myKupac.NazivKupca = cPartner.Naziv
                    myKupac.Kupac = Sifra
                    myKupac.DPOKupac = cPartner.DogovoreniDPO
                    myKupac.DrzavaKupac = cPartner.DrzavaPartnera
                    myKupac.KnjigaKIFKupac = cPartner.PDVKnjigaKIF
                    myKupac.TipPartnera = cPartner.TipPartnera
                    If cPartner.TIP = "254" Then
                        If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                        End If
                    Else
                        If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTFizicko
                        End If
                    End If
                    myKupac.KupacUpozorenje = cPartner.Upozorenje
                End If
            Else
                ' With other UnosPartnera settings every known partner goes through the
                ' invoice-bar check.
                If cPartner.IsZabranjeneFakture Then
                    WarningMessage(LR(2551))
                    txtKupac.Text = ""
                    lbnKupac.Text = ""
                    txtKupacA.Text = ""
                    lbnKupacA.Text = ""
                    isVrijednostDobrodosla = False

                Else

                    txtKupac.Text = cPartner.Sifra
                    txtKupacA.Text = cPartner.Sifra
                    lbnKupac.Text = cPartner.Naziv
                    lbnKupacA.Text = cPartner.Naziv

                    myKupac.ObrJedPartner = cPartner.ObrJed
                    myKupac.Primalac = Sifra
                    myKupac.PrimalacOpis = cPartner.PuniOpisPrimaoca
                    myKupac.NazivKupca = cPartner.Naziv
                    myKupac.Kupac = Sifra
                    myKupac.DPOKupac = cPartner.DogovoreniDPO
                    myKupac.DrzavaKupac = cPartner.DrzavaPartnera
                    myKupac.KnjigaKIFKupac = cPartner.PDVKnjigaKIF
                    myKupac.TipPartnera = cPartner.TipPartnera
                    If cPartner.TIP = "254" Then
                        If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                        End If
                    Else
                        If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTFizicko
                        End If
                    End If

                    myKupac.KupacUpozorenje = cPartner.Upozorenje

                End If
            End If
        Else
            ' No partner matched the code, so the picker opens with the typed text. A leading "-"
            ' makes it search by name instead of by code.
            Dim pf As New PartneriForm(1)
            If Sifra.StartsWith("-") Then
                pf.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            pf.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf Me.PartnerPuniCallBack)
            pf.PosiljalacVrijednost = Sifra
            If pf.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' After OK the partner is reloaded from the code the picker wrote into txtKupac.
                ' The block below and Validated therefore work with the chosen partner, not the
                ' unmatched text.
                cPartner = New classPartneri(CStr(txtKupac.Text))
                myKupac.Primalac = CStr(txtKupac.Text)
                myKupac.PrimalacOpis = cPartner.PuniOpisPrimaoca
            Else
                txtKupac.Text = String.Empty
                lbnKupac.Text = String.Empty
                txtKupacA.Text = ""
                lbnKupacA.Text = ""
                isVrijednostDobrodosla = False
            End If
            pf.Close()
            pf.Dispose()
        End If

        ' For every accepted code, a partner DPO of 0 falls back to the firm's InicijalniDPO. This
        ' overrides the DPO copied in the branches above.
        If isVrijednostDobrodosla Then

            If cPartner.DogovoreniDPO <> 0 Then
                myKupac.DPOKupac = cPartner.DogovoreniDPO
            Else
                myKupac.DPOKupac = GetFirma.InicijalniDPO
            End If

            myKupac.ObrJedPartner = cPartner.ObrJed

            If cPartner.TIP = "254" Then
                If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                    myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                Else
                    myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                End If
            Else
                If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                    myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                Else
                    myKupac.KontoPar = GetFirma.KontoKupacSTFizicko
                End If
            End If
        End If

        Return isVrijednostDobrodosla
    End Function

    ''' <summary>
    ''' Called by the partner picker when a partner is chosen. It fills both code and name pairs and
    ''' part of myKupac. A partner barred from invoices is refused with a warning and leaves every
    ''' field empty.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        If isZabranjeneFakture Then
            txtKupac.Text = ""
            lbnKupac.Text = ""
            txtKupacA.Text = ""
            lbnKupacA.Text = ""
            WarningMessage(LR(2551))
            Exit Sub
        End If

        txtKupac.Text = PartnerSifra
        lbnKupac.Text = partnerNaziv
        txtKupacA.Text = PartnerSifra
        lbnKupacA.Text = partnerNaziv
        myKupac.Kupac = PartnerSifra
        myKupac.NazivKupca = partnerNaziv
        myKupac.KnjigaKIFKupac = knjigaKIF
        myKupac.KupacUpozorenje = porukaUpozorenja
        myKupac.TipPartnera = TipPartnera

    End Sub

    ''' <summary>
    ''' Resets myKupac to the firm's generic retail partner, with its name taken from the cached
    ''' partner table. It also sets the firm's country and the domestic natural-person account, and
    ''' gives the identity and address fields fixed values.
    ''' </summary>
    Private Sub PostaviPraznogKupca()
        myKupac.Kupac = GetFirma.GenerickiPartnerMaloprodaje
        myKupac.NazivKupca = classPartneri.cachePartneri.Rows.Find(GetFirma.GenerickiPartnerMaloprodaje)("P_NAZIV")
        myKupac.DPOKupac = 0
        myKupac.DrzavaKupac = GetFirma.DrzavaID
        myKupac.KnjigaKIFKupac = 1976


        myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
        myKupac.KupacUpozorenje = ""

        ' The calculation unit comes from the register's warehouse row. If that is empty,
        ' classObrJed.GetObrJedPrvuNasilno supplies one.
        Dim sk As String = classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED")
        If String.IsNullOrEmpty(sk) Then
            Dim dms As String = ""
            sk = classObrJed.GetObrJedPrvuNasilno(dms)

        End If

        myKupac.ObrJedPartner = sk
        myKupac.Primalac = GetFirma.GenerickiPartnerMaloprodaje
        myKupac.PrimalacOpis = classPartneri.cachePartneri.Rows.Find(GetFirma.GenerickiPartnerMaloprodaje)("P_NAZIV")
        myKupac.JIB = "0000000000000"
        myKupac.PIB = "000000000000"
        myKupac.ZIP = "71000"
        myKupac.Adresa = "Ulica"
        myKupac.Grad = "Sarajevo"

        myKupac.TipPartnera = ""
    End Sub
    ''' <summary>
    ''' Each row gets the discount the pricing policy gives the current customer for its item. Only
    ''' rows whose new or current discount is non-zero are recalculated. Other rows keep the
    ''' values they already had.
    ''' </summary>
    Private Sub PreracunSvihPopusta()
        Dim tmpDR As DataRow
        Dim popr As classPolitike.classPopust

        For i As Integer = 0 To CType(GCC.DataSource, DataTable).Rows.Count - 1
            ' Looks up the item's price-list data for this warehouse. Its producer, brand, group,
            ' rank and prices feed the discount policy below.
            tmpDR = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(CType(GCC.DataSource, DataTable).Rows(i)("RMS_SIFRA"), mySkladiste)
            ' Builds the discount from the current customer, item, the current time and the
            ' customer's partner type, for an invoice document in this warehouse.
            popr = New classPolitike.classPopust(myKupac.Kupac, CType(GCC.DataSource, DataTable).Rows(i)("RMS_SIFRA"), Now, myKupac.TipPartnera, NullToPrazno(tmpDR("ART_PROIZVID")), NullToPrazno(tmpDR("ART_MARKA")), NullToNula(tmpDR("ART_GRUPA")).ToString(), NullToPrazno(tmpDR("ART_RANG")), 0, eVrstaDokumenta.Faktura, CInt(mySkladiste), tmpDR("SKC_NC"), tmpDR("SKC_CIJENABEZ"), tmpDR("SKC_CIJENASA"))
            If popr.PopustUkupno <> 0 OrElse NullToNula(CType(GCC.DataSource, DataTable).Rows(i)("RMS_POPUSTPOS")) <> 0 Then

                ' The calculator takes the row's quantity, cost, margin and prices plus the new
                ' discount, with the second discount forced to 0. It then recomputes margin, tax
                ' and amounts.
                clSta = New classRMSta()

                With clSta

                    .P05_RMS_IZLAZ = CType(GCC.DataSource, DataTable).Rows(i)("RMS_IZLAZ")

                    .P09_RMS_NC = CType(GCC.DataSource, DataTable).Rows(i)("RMS_NC")
                    .F10_RMS_MARZAPOS = 0
                    .P10_RMS_MARZA = CType(GCC.DataSource, DataTable).Rows(i)("RMS_MARZA")
                    .P11_RMS_VPC = CType(GCC.DataSource, DataTable).Rows(i)("RMS_VPC")

                    .P12_RMS_MPC = CType(GCC.DataSource, DataTable).Rows(i)("RMS_MPC")

                    .P13_RMS_POPUSTPOS = popr.PopustUkupno
                    .P14_RMS_POPUSTV = 0
                    .P18_RMS_POREZPOS = CType(GCC.DataSource, DataTable).Rows(i)("RMS_POREZPOS")
                    Dim pdv1 As Decimal = 0
                    Dim pdv2 As Decimal = 0

                    ' The warehouse kind passed to the calculation is the numeric text of myVD
                    ' without its first character.
                    Dim g As Short = CStr(myVD).Substring(1)

                    .PreracunFaktSta("cepopustpos", CType(g, VrsteSkladista), pdv1, pdv2)

                    ' Writes the recalculated margin, discounts, tax (rounded to 10 decimals) and
                    ' both line amounts back into the bound row. RMS_IZLAZMPV here is the amount
                    ' the bill total sums.
                    CType(GCC.DataSource, DataTable).Rows(i)("RMS_MARZA") = .P10_RMS_MARZA
                    CType(GCC.DataSource, DataTable).Rows(i)("RMS_POPUSTPOS") = .P13_RMS_POPUSTPOS
                    CType(GCC.DataSource, DataTable).Rows(i)("RMS_POPUSTV") = .P14_RMS_POPUSTV
                    CType(GCC.DataSource, DataTable).Rows(i)("RMS_POREZ") = FMDec(.P19_RMS_POREZ, 10)
                    CType(GCC.DataSource, DataTable).Rows(i)("RMS_IZLAZVPV") = .P27_RMS_IZLAZVPV
                    CType(GCC.DataSource, DataTable).Rows(i)("RMS_IZLAZMPV") = .P29_RMS_IZLAZMPV

                End With
                clSta.Dispose()
                ' Stores the name and base of the applied discount with the row alongside the
                ' recalculated amounts.
                CType(GCC.DataSource, DataTable).Rows(i)("RMS_POPUSTOPIS") = popr.NazivBaza
                CType(GCC.DataSource, DataTable).Rows(i)("RMS_POPUSTRACUNICA") = popr.PopustBaza
            End If
            popr.Dispose()
        Next
        ' AcceptChanges marks the edited rows as unchanged. Rows later imported or copied from
        ' this table carry the new values without pending-change state.
        CType(GCC.DataSource, DataTable).AcceptChanges()

        GCC.RefreshDataSource()

        ' The total is recomputed because the row amounts it sums have just changed.
        PostaviIznosRacuna()

    End Sub

    ''' <summary>
    ''' Checking adds a checkbox column at the far left of the grid. Unchecking hides it, clears the
    ''' selection and drops the selector. The total is not recomputed here but on the next
    ''' PostaviIznosRacuna call, such as when btnPrint moves on to payment.
    ''' </summary>
    Private Sub btnSplitChk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnSplitChk.CheckedChanged
        If btnSplitChk.Checked Then
            isSplit = True
            selektiranO = New GridCheckMarkSelection(gView, False)
            selektiranO.CheckMarkColumn.VisibleIndex = 0


        Else
            isSplit = False

            selektiranO.CheckMarkColumn.VisibleIndex = -1
            selektiranO.CheckMarkColumn.Visible = False
            selektiranO.ClearSelection()

            selektiranO = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Puts the bill total in ceIznosRacuna, rounded to 2 decimals. In split mode it sums
    ''' RMS_IZLAZMPV over the checked rows only: checked rows of 4.50 and 3.20 give 7.70. Otherwise
    ''' it takes the footer summary of that column.
    ''' </summary>
    Private Sub PostaviIznosRacuna()
        Dim iznosRacuna As Decimal

        If isSplit Then
            iznosRacuna = 0
            Dim tempDTR As DataRow
            Dim v As Object
            For i As Integer = 0 To Me.gView.RowCount - 1
                tempDTR = gView.GetDataRow(i)
                v = gView.GetRowCellValue(i, "CheckMarkSelection")
                If Not IsNothing(v) AndAlso CType(v, Boolean) Then
                    iznosRacuna += tempDTR("RMS_IZLAZMPV")
                End If
            Next
        Else
            ' The footer summary value is converted to text and then implicitly to Decimal.
            iznosRacuna = colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString
        End If

        ceIznosRacuna.EditValue = FMDec(iznosRacuna, 2)
    End Sub

    ''' <summary>
    ''' Opens the room picker for the register's warehouse. NaSobuCallback2 stores the chosen room
    ''' ID and number, and btnPrintRacun_Click reads them to turn the payment into a deferred room
    ''' charge.
    ''' </summary>
    Private Sub btnNaSobu_Click(sender As Object, e As EventArgs) Handles btnNaSobu.Click
        Using pss As New POSSobeForm()
            pss.mySkladID = GetKasa().Skladiste
            pss.CallBackSobe = New SetDvaStringaDelegat(AddressOf NaSobuCallback2)
            pss.ShowDialog(Me)
        End Using
    End Sub

    Private Sub NaSobuCallback(POSS_ID As String, isNewDummy As Boolean)
        lblPossID.Text = POSS_ID

    End Sub

    ''' <summary>
    ''' The room ID must be whole-number text, because btnPrintRacun_Click passes it through CInt;
    ''' the room number is passed on as text.
    ''' </summary>
    Private Sub NaSobuCallback2(POSS_ID As String, BrojSobe As String)

        lblPossID.Text = POSS_ID
        lblBrojSobe.Text = BrojSobe

    End Sub
End Class
