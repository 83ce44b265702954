' Collects the label layout values entered on this form and writes them into the shared
' FirmaSettings store, one entry per pair of values, for a Zebra label layout and for an A4 sheet
' layout. Each entry is keyed by a FirmaSettingsEnum name rendered with ToString and holds two
' strings, Value1 and Value2. If the key already exists the entry is updated in place; otherwise
' it is created with that name as Naziv and uBazi 0. SnimiPromjeneFirmaSettings is then called
' with 0 and the key, only after that entry holds the new values. The form also fills both font
' lookups with the same six fonts defaulting to Tahoma, sets captions through LR, and shows
' ceKaoMPC according to myVS.
Partial Public Class RMLabeleUpitnaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Kind of warehouse the form works for; Resursi reads it once, so it must be assigned before
    ''' Resursi runs for the ceKaoMPC check to reflect it.
    ''' </summary>
    Friend myVS As VrsteSkladista

    ''' <summary>
    ''' Saves eight Zebra entries in a fixed order: the four value pairs, the label text split over
    ''' two keys, the barcode flags, the barcode positions and the ZPL text. Each entry is saved
    ''' before the next one is built. Every spin editor must hold a value, because
    ''' EditValue.ToString on Nothing throws and stops the remaining saves.
    ''' </summary>
    Private Sub Zebra_SnimiPostavke()
        'Snimi postavke Zebra
        'Margine LR
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaMarginaLR.ToString) Then
            ' Both values are stored as the editor's string form, so the number format follows the
            ' current culture's ToString output.
            FirmaSettings(FirmaSettingsEnum.ZerbaMarginaLR.ToString).Value1 = spinMarginLeft.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.ZerbaMarginaLR.ToString).Value2 = spinMarginRight.EditValue.ToString
        Else
            ' No entry under this key yet, so one is built and added under the same string it
            ' carries as Naziv, which lets the Contains check above find it on the next save
            ' instead of adding a second one.
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ZerbaMarginaLR.ToString
            oFS.Value1 = spinMarginLeft.EditValue.ToString
            oFS.Value2 = spinMarginRight.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ZerbaMarginaLR.ToString)
        End If
        ' Runs on both branches, so a new entry and an updated one are passed on the same way.
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ZerbaMarginaLR.ToString)
        'Margine TB
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaMarginaTB.ToString) Then
            FirmaSettings(FirmaSettingsEnum.ZerbaMarginaTB.ToString).Value1 = spinMarginTop.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.ZerbaMarginaTB.ToString).Value2 = spinMarginBottom.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ZerbaMarginaTB.ToString
            oFS.Value1 = spinMarginTop.EditValue.ToString
            oFS.Value2 = spinMarginBottom.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ZerbaMarginaTB.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ZerbaMarginaTB.ToString)
        'Sirina i visina
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaWH.ToString) Then
            FirmaSettings(FirmaSettingsEnum.ZerbaWH.ToString).Value1 = spinWidth.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.ZerbaWH.ToString).Value2 = spinHeight.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ZerbaWH.ToString
            oFS.Value1 = spinWidth.EditValue.ToString
            oFS.Value2 = spinHeight.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ZerbaWH.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ZerbaWH.ToString)
        'Font name i font size
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaSF.ToString) Then
            ' The lookup's display text is stored rather than EditValue; because every font row
            ' uses the same string for ID and Naziv, the two are identical, e.g. "Arial Narrow".
            FirmaSettings(FirmaSettingsEnum.ZerbaSF.ToString).Value1 = cboZebraFont.Text
            FirmaSettings(FirmaSettingsEnum.ZerbaSF.ToString).Value2 = spinFont.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ZerbaSF.ToString
            oFS.Value1 = cboZebraFont.Text
            oFS.Value2 = spinFont.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ZerbaSF.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ZerbaSF.ToString)
        'HTML
        Dim zebraHTML1 As String = ""
        Dim zebraHTML2 As String = ""
        'Ja sam u 1 liniju definisao deo sa space-ovima 
        'a splitovacu to na 2 linije
        If txtZebraHTML.Text.Length > 1000 Then
            zebraHTML1 = txtZebraHTML.Text.Substring(0, 1000)
            zebraHTML2 = txtZebraHTML.Text.Substring(1000)
        Else
            zebraHTML1 = txtZebraHTML.Text
            zebraHTML2 = ""
        End If
        ' On this key, Value2 holds the spinDuzinaNaziva number, not more text; the overflow goes
        ' to ZerbaHTML2 instead.
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaHTML.ToString) Then
            FirmaSettings(FirmaSettingsEnum.ZerbaHTML.ToString).Value1 = zebraHTML1
            FirmaSettings(FirmaSettingsEnum.ZerbaHTML.ToString).Value2 = spinDuzinaNaziva.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ZerbaHTML.ToString
            oFS.Value1 = zebraHTML1
            oFS.Value2 = spinDuzinaNaziva.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ZerbaHTML.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ZerbaHTML.ToString)
        ' ZerbaHTML2 is written on every save, even when empty, so shortening the text below 1001
        ' characters clears any overflow stored by an earlier save.
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaHTML2.ToString) Then
            FirmaSettings(FirmaSettingsEnum.ZerbaHTML2.ToString).Value1 = zebraHTML2
            FirmaSettings(FirmaSettingsEnum.ZerbaHTML2.ToString).Value2 = ""
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ZerbaHTML2.ToString
            oFS.Value1 = zebraHTML2
            oFS.Value2 = ""
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ZerbaHTML2.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ZerbaHTML2.ToString)
        'EAN i Code128 - default.
        If FirmaSettings.Contains(FirmaSettingsEnum.ZebraBC.ToString) Then
            If Me.chkZebraEAN.Checked Then
                FirmaSettings(FirmaSettingsEnum.ZebraBC.ToString).Value1 = "1"
            Else
                FirmaSettings(FirmaSettingsEnum.ZebraBC.ToString).Value1 = "0"
            End If
            If Me.chkZerbaCode128.Checked Then
                FirmaSettings(FirmaSettingsEnum.ZebraBC.ToString).Value2 = "1"
            Else
                FirmaSettings(FirmaSettingsEnum.ZebraBC.ToString).Value2 = "0"
            End If
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ZebraBC.ToString
            If Me.chkZebraEAN.Checked Then
                oFS.Value1 = "1"
            Else
                oFS.Value1 = "0"
            End If
            If Me.chkZerbaCode128.Checked Then
                oFS.Value2 = "1"
            Else
                oFS.Value2 = "0"
            End If
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ZebraBC.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ZebraBC.ToString)
        'Aktuelni X - Y za ZerbaBCLokacija
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaBCLokacija.ToString) Then
            FirmaSettings(FirmaSettingsEnum.ZerbaBCLokacija.ToString).Value1 = Me.txtEAN13LokacijaVelicina.Text
            FirmaSettings(FirmaSettingsEnum.ZerbaBCLokacija.ToString).Value2 = Me.txtCode128LokacijaVelicina.Text
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ZerbaBCLokacija.ToString
            oFS.Value1 = Me.txtEAN13LokacijaVelicina.Text
            oFS.Value2 = Me.txtCode128LokacijaVelicina.Text
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ZerbaBCLokacija.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ZerbaBCLokacija.ToString)
        'SnimiZPL-a
        If FirmaSettings.Contains(FirmaSettingsEnum.ZerbaZPL.ToString) Then
            FirmaSettings(FirmaSettingsEnum.ZerbaZPL.ToString).Value1 = txtZebraZPL.Text
            FirmaSettings(FirmaSettingsEnum.ZerbaZPL.ToString).Value2 = ""
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.ZerbaZPL.ToString
            oFS.Value1 = txtZebraZPL.Text
            oFS.Value2 = ""
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.ZerbaZPL.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.ZerbaZPL.ToString)

    End Sub

    ''' <summary>
    ''' Saves the A4 layout with the same update-or-add-then-save pattern as the Zebra method, but
    ''' on the A4 keys and controls. It saves seven entries, the last of which holds the horizontal
    ''' and vertical spacing between labels. As before, each spin editor needs a value for its
    ''' ToString call.
    ''' </summary>
    Private Sub A4_SnimiPostavke()
        'Snimi postavke A4
        'Margine LR
        If FirmaSettings.Contains(FirmaSettingsEnum.A4MarginaLR.ToString) Then
            FirmaSettings(FirmaSettingsEnum.A4MarginaLR.ToString).Value1 = A4_MarginLeft.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.A4MarginaLR.ToString).Value2 = A4_MarginRight.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.A4MarginaLR.ToString
            oFS.Value1 = A4_MarginLeft.EditValue.ToString
            oFS.Value2 = A4_MarginRight.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.A4MarginaLR.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.A4MarginaLR.ToString)
        'Margine TB
        If FirmaSettings.Contains(FirmaSettingsEnum.A4MarginaTB.ToString) Then
            FirmaSettings(FirmaSettingsEnum.A4MarginaTB.ToString).Value1 = A4_MarginTop.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.A4MarginaTB.ToString).Value2 = A4_MarginBottom.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.A4MarginaTB.ToString
            oFS.Value1 = A4_MarginTop.EditValue.ToString
            oFS.Value2 = A4_MarginBottom.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.A4MarginaTB.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.A4MarginaTB.ToString)
        'Sirina i visina
        If FirmaSettings.Contains(FirmaSettingsEnum.A4WH.ToString) Then
            FirmaSettings(FirmaSettingsEnum.A4WH.ToString).Value1 = A4_Width.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.A4WH.ToString).Value2 = A4_Height.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.A4WH.ToString
            oFS.Value1 = A4_Width.EditValue.ToString
            oFS.Value2 = A4_Height.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.A4WH.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.A4WH.ToString)
        'Font name i font size
        If FirmaSettings.Contains(FirmaSettingsEnum.A4SF.ToString) Then
            FirmaSettings(FirmaSettingsEnum.A4SF.ToString).Value1 = A4_FontName.Text
            FirmaSettings(FirmaSettingsEnum.A4SF.ToString).Value2 = A4_FontSize.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.A4SF.ToString
            oFS.Value1 = A4_FontName.Text
            oFS.Value2 = A4_FontSize.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.A4SF.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.A4SF.ToString)
        'HTML
        If FirmaSettings.Contains(FirmaSettingsEnum.A4HTML.ToString) Then
            FirmaSettings(FirmaSettingsEnum.A4HTML.ToString).Value1 = A4_HTML.Text
            FirmaSettings(FirmaSettingsEnum.A4HTML.ToString).Value2 = A4_MaxDuzina.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.A4HTML.ToString
            oFS.Value1 = A4_HTML.Text
            oFS.Value2 = A4_MaxDuzina.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.A4HTML.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.A4HTML.ToString)
        'EAN i Code128 - default.
        If FirmaSettings.Contains(FirmaSettingsEnum.A4BC.ToString) Then
            If Me.A4_EAN.Checked Then
                FirmaSettings(FirmaSettingsEnum.A4BC.ToString).Value1 = "1"
            Else
                FirmaSettings(FirmaSettingsEnum.A4BC.ToString).Value1 = "0"
            End If
            If Me.A4_CODE128.Checked Then
                FirmaSettings(FirmaSettingsEnum.A4BC.ToString).Value2 = "1"
            Else
                FirmaSettings(FirmaSettingsEnum.A4BC.ToString).Value2 = "0"
            End If
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.A4BC.ToString
            If Me.A4_EAN.Checked Then
                oFS.Value1 = "1"
            Else
                oFS.Value1 = "0"
            End If
            If Me.A4_CODE128.Checked Then
                oFS.Value2 = "1"
            Else
                oFS.Value2 = "0"
            End If
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.A4BC.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.A4BC.ToString)
        'Aktuelni X - Y za A4BCLokacija
        If FirmaSettings.Contains(FirmaSettingsEnum.A4BCLokacija.ToString) Then
            FirmaSettings(FirmaSettingsEnum.A4BCLokacija.ToString).Value1 = Me.A4_EANLokacijaVelicina.Text
            FirmaSettings(FirmaSettingsEnum.A4BCLokacija.ToString).Value2 = Me.A4_CODE128LokacijaVelicina.Text
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.A4BCLokacija.ToString
            oFS.Value1 = Me.A4_EANLokacijaVelicina.Text
            oFS.Value2 = Me.A4_CODE128LokacijaVelicina.Text
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.A4BCLokacija.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.A4BCLokacija.ToString)
        'Labela horizontalni vertikalni razmak 
        If FirmaSettings.Contains(FirmaSettingsEnum.A4HW.ToString) Then
            FirmaSettings(FirmaSettingsEnum.A4HW.ToString).Value1 = A4_Horizonalno.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.A4HW.ToString).Value2 = A4_Vertiklano.EditValue.ToString
        Else
            Dim oFS = New classFirmaSettings
            oFS.Naziv = FirmaSettingsEnum.A4HW.ToString
            oFS.Value1 = A4_Horizonalno.EditValue.ToString
            oFS.Value2 = A4_Vertiklano.EditValue.ToString
            oFS.uBazi = 0
            FirmaSettings.Add(oFS, FirmaSettingsEnum.A4HW.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.A4HW.ToString)
    End Sub

    ''' <summary>
    ''' Applies captions to the form, buttons and check boxes, and decides whether ceKaoMPC is
    ''' shown. The numbers passed to LR are used exactly as they appear.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(1459, -1)
        btnOtkazi.Text = LR(15, 0)
        btnPrint.Text = LR(160, 0)
        Me.ceKolicinske.Text = LR(929, -1)
        Me.cePaketi.Text = LR(2037, -1)
        Me.ceBezCrta.Text = LR(2896, -1)
        ' This caption is a fixed literal rather than an LR lookup, so it does not change with the
        ' other texts.
        Me.ceKaoMPC.Text = "Kao MPC"

        ' Shown for any kind of warehouse other than MaloprodajnoSkladiste; nothing here sets it
        ' hidden, so in that case it keeps whatever visibility it had before.
        If Me.myVS <> VrsteSkladista.MaloprodajnoSkladiste Then
            Me.ceKaoMPC.Visible = True
        End If

        ' The barcode type name is fixed text and only the part after it comes from LR.
        Me.chkZebraEAN.Text = "EAN " + LR(339, -1)
        Me.chkZerbaCode128.Text = "Code128 " + LR(181, -1)
    End Sub

    ''' <summary>
    ''' Builds a two-column string table of six font names and binds it to the Zebra font lookup,
    ''' with ID as the value and Naziv as the displayed text. Each row repeats the same name in both
    ''' columns.
    ''' </summary>
    Private Sub PopulateCBOZebraFont()
        Dim oTblFont = New DataTable("Opcije")
        oTblFont.Columns.Add("ID", Type.GetType("System.String"))
        oTblFont.Columns.Add("Naziv", Type.GetType("System.String"))
        ' The first row is created here and filled below; every later row needs its own NewRow
        ' call before Rows.Add, since a row can be added only once.
        Dim oRowFont = oTblFont.NewRow()

        oRowFont("ID") = "Tahoma"
        oRowFont("Naziv") = "Tahoma"
        oTblFont.Rows.Add(oRowFont)

        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Arial"
        oRowFont("Naziv") = "Arial"
        oTblFont.Rows.Add(oRowFont)

        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Times New Roman"
        oRowFont("Naziv") = "Times New Roman"
        oTblFont.Rows.Add(oRowFont)

        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Arial Narrow"
        oRowFont("Naziv") = "Arial Narrow"
        oTblFont.Rows.Add(oRowFont)

        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Calibri"
        oRowFont("Naziv") = "Calibri"
        oTblFont.Rows.Add(oRowFont)


        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Courier New"
        oRowFont("Naziv") = "Courier New"
        oTblFont.Rows.Add(oRowFont)

        ' DataSource, DisplayMember and ValueMember are set together so that the lookup shows
        ' Naziv and returns ID, both the same font name.
        cboZebraFont.Properties.DataSource = oTblFont
        cboZebraFont.Properties.DisplayMember = "Naziv"
        cboZebraFont.Properties.ValueMember = "ID"

        'sada aktiviram columns

        Dim oCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)

        ' A single visible column is added, showing Naziv under the caption "Naziv" with width 60.
        cboZebraFont.Properties.Columns.Add(oCol)

        oTblFont.Dispose()

        ' Selects Tahoma by matching ValueMember ID, so the lookup starts on the first row until
        ' saved settings change it.
        cboZebraFont.EditValue = "Tahoma"

    End Sub

    ''' <summary>
    ''' Fills the A4 font lookup with the same six names in the same order and with the same ID and
    ''' Naziv binding as the Zebra lookup, so either control can read a font saved by the other.
    ''' </summary>
    Private Sub PopulateA4Font()

        Dim oTblFont = New DataTable("Opcije")
        oTblFont.Columns.Add("ID", Type.GetType("System.String"))
        oTblFont.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim oRowFont = oTblFont.NewRow()

        oRowFont("ID") = "Tahoma"
        oRowFont("Naziv") = "Tahoma"
        oTblFont.Rows.Add(oRowFont)

        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Arial"
        oRowFont("Naziv") = "Arial"
        oTblFont.Rows.Add(oRowFont)

        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Times New Roman"
        oRowFont("Naziv") = "Times New Roman"
        oTblFont.Rows.Add(oRowFont)

        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Arial Narrow"
        oRowFont("Naziv") = "Arial Narrow"
        oTblFont.Rows.Add(oRowFont)

        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Calibri"
        oRowFont("Naziv") = "Calibri"
        oTblFont.Rows.Add(oRowFont)


        oRowFont = oTblFont.NewRow()
        oRowFont("ID") = "Courier New"
        oRowFont("Naziv") = "Courier New"
        oTblFont.Rows.Add(oRowFont)

        A4_FontName.Properties.DataSource = oTblFont
        A4_FontName.Properties.DisplayMember = "Naziv"
        A4_FontName.Properties.ValueMember = "ID"

        'sada aktiviram columns
        Dim oCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        A4_FontName.Properties.Columns.Add(oCol)
        oTblFont.Dispose()
        ' Tahoma is the starting A4 font, matched on the ID column.
        A4_FontName.EditValue = "Tahoma"
    End Sub

    ''' <summary>
    ''' Calls Sviraj with "OTKAZ" and then closes the form. Neither save method is called here, so
    ''' values edited on the form are not written to FirmaSettings.
    ''' </summary>
    Private Sub btnOtkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
End Class
