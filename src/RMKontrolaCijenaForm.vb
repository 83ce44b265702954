' Shows a grid of the lines of one document, identified by zagID, and compares their price
' columns. Cells whose differences pass a threshold are colored. The constructor picks invoice
' mode or calculation mode from the document kind. That mode selects the layout XML file, the
' visible columns, the coloring thresholds and the data source. Load then fills the options
' lookup, the captions and the grid, so zagID must be set between construction and Load. The two
' checkboxes filter dvMain through RowFilter expressions kept in their Tags, and the options combo
' saves or deletes the grid layout and window settings.
Imports LineWin
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting

Public Class RMKontrolaCijenaForm

    ''' <summary>
    ''' Set by the caller before the form loads, because PopulateGrid passes it to the data service;
    ''' cmdMP_Click also hands it to KalkMPSvi.
    ''' </summary>
    Friend zagID As Integer
    Dim myVrstaDokumenta As VrsteDokumenata
    Dim colBlend As System.Drawing.Drawing2D.ColorBlend = Nothing
    Dim defColor As System.Drawing.Color

    ''' <summary>
    ''' Coloring thresholds of one unit in the last displayed decimal place, set in the constructor
    ''' from gNC and gZ; gView_RowCellStyle compares RazlikaNC and RazlikaVPC against them in
    ''' calculation mode.
    ''' </summary>
    Dim pozNC As Decimal
    Dim pozVPC As Decimal
    Dim negNC As Decimal
    Dim negVPC As Decimal

    ''' <summary>
    ''' True only for the three invoice kinds and the three pro-forma kinds; it drives columns,
    ''' captions, filters, coloring, the data source and the export file name.
    ''' </summary>
    Dim isFakture As Boolean = False
    ''' <summary>
    ''' One layout file per mode in My Documents, so every form of the same mode shares the saved
    ''' grid layout.
    ''' </summary>
    Dim putDoXML As String

    ''' <summary>
    ''' Blocks cboOpcije_EditValueChanged while Load is running, so setting up the lookup cannot
    ''' trigger a save or a delete.
    ''' </summary>
    Dim isLoading As Boolean
    ''' <summary>
    ''' Assigned only when the query returns rows; while it is Nothing, the checkbox filter handler
    ''' does nothing.
    ''' </summary>
    Dim dvMain As DataView

    ''' <summary>
    ''' Resursi relies on isFakture, which the constructor has already set; PopulateGrid runs last
    ''' so the captions are in place before the data binds.
    ''' </summary>
    Private Sub RMKontrolaCijenaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        colBlend = New System.Drawing.Drawing2D.ColorBlend
        colBlend.Colors = New System.Drawing.Color() {System.Drawing.Color.Orchid, System.Drawing.Color.White, System.Drawing.Color.Orchid}
        colBlend.Positions = New Single() {0.0F, 0.5F, 1.0F}

        PopulateComboOpcije()

        Resursi()
        PopulateGrid()
        isLoading = False
    End Sub
    ''' <summary>
    ''' The mode and putDoXML must be decided before LoadUserSettings, which reads that path;
    ''' defColor is taken after the saved layout has been restored.
    ''' </summary>
    Public Sub New(ByVal VD As VrsteDokumenata)
        myVrstaDokumenta = VD

        InitializeComponent()

        ' These six kinds select invoice mode; every other kind, including the calculation kinds,
        ' uses calculation mode.
        If myVrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or myVrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or myVrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or myVrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Or myVrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or myVrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Then
            putDoXML = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_" & "KontrolaFakt.xml"
            isFakture = True
        Else
            putDoXML = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_" & "KontrolaKalk.xml"
            isFakture = False
        End If

        ' The layout is restored before the formats and column hiding below, so those settings
        ' override anything stored in the XML. A column hidden here stays hidden even if a saved
        ' layout showed it.
        LoadUserSettings()
        defColor = Me.gView.Appearance.Row.BackColor

        ' Format strings are "n" plus a digit count, e.g. gZ = 2 gives "n2", which shows 12.5 as
        ' 12.50.
        colRMS_ULAZ.DisplayFormat.FormatString = "n" & gK
        colRMS_FC.DisplayFormat.FormatString = "n" & gNC
        colRMS_VPC.DisplayFormat.FormatString = "n" & gZ
        colSKC_CIJENABEZ.DisplayFormat.FormatString = "n" & gZ
        colRazlikaNC.DisplayFormat.FormatString = "n" & gNC
        colRazlikaVPC.DisplayFormat.FormatString = "n" & gZ
        colVPCZadnja.DisplayFormat.FormatString = "n" & gZ
        colVPCNETOZadnja.DisplayFormat.FormatString = "n" & gZ


        ' The step is 10 to the power of minus gNC for gNC from 0 to 8, e.g. gNC = 3 gives pozNC
        ' 0.001 and negNC -0.001; any other value falls back to 0.01. The gZ table below stops at
        ' 6.
        Select Case gNC
            Case 0
                pozNC = +1
                negNC = -1
            Case 1
                pozNC = +0.1
                negNC = -0.1
            Case 2
                pozNC = +0.01
                negNC = -0.01
            Case 3
                pozNC = +0.001
                negNC = -0.001
            Case 4
                pozNC = +0.0001
                negNC = -0.0001
            Case 5
                pozNC = +0.00001
                negNC = -0.00001
            Case 6
                pozNC = +0.000001
                negNC = -0.000001
            Case 7
                pozNC = +0.0000001
                negNC = -0.0000001
            Case 8
                pozNC = +0.00000001
                negNC = -0.00000001
            Case Else
                pozNC = +0.01
                negNC = -0.01
        End Select
        Select Case gZ
            Case 0
                pozVPC = +1
                negVPC = -1
            Case 1
                pozVPC = +0.1
                negVPC = -0.1
            Case 2
                pozVPC = +0.01
                negVPC = -0.01
            Case 3
                pozVPC = +0.001
                negVPC = -0.001
            Case 4
                pozVPC = +0.0001
                negVPC = -0.0001
            Case 5
                pozVPC = +0.00001
                negVPC = -0.00001
            Case 6
                pozVPC = +0.000001
                negVPC = -0.000001
            Case Else
                pozVPC = +0.01
                negVPC = -0.01
        End Select

        ' Users with no Profit right lose the RazlikaNC column, and it is also removed from the
        ' customization form so they cannot add it back.
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            colRazlikaNC.Visible = False
            colRazlikaNC.VisibleIndex = -1
            colRazlikaNC.OptionsColumn.ShowInCustomizationForm = False
        End If
        ' Invoice mode hides the columns used only by calculations; the Else branch hides the
        ' invoice-only columns such as the document, date and discount columns.
        If isFakture = True Then
            colRazlikaNC.Visible = False
            colRazlikaNC.VisibleIndex = -1
            colRazlikaNC.OptionsColumn.ShowInCustomizationForm = False

            colMINMARZA.Visible = False
            colMINMARZA.VisibleIndex = -1
            colMINMARZA.OptionsColumn.ShowInCustomizationForm = False

            colRazlikaMPC.Visible = False
            colRazlikaMPC.VisibleIndex = -1
            colRazlikaMPC.OptionsColumn.ShowInCustomizationForm = False

            colRMS_FC.Visible = False
            colRMS_FC.VisibleIndex = -1
            colRMS_FC.OptionsColumn.ShowInCustomizationForm = False

            colRMZ_DOK.Visible = False
            colRMZ_DOK.VisibleIndex = -1
            colRMZ_DOK.OptionsColumn.ShowInCustomizationForm = False
            colMarzaPosto.Visible = False
            colMarzaPosto.VisibleIndex = -1
            colMarzaPosto.OptionsColumn.ShowInCustomizationForm = False

        Else
            colVPCNETOZadnja.DisplayFormat.FormatString = "n" & gZ

            colDOK.Visible = False
            colDOK.VisibleIndex = -1
            colDOK.OptionsColumn.ShowInCustomizationForm = False
            colDATDOK.Visible = False
            colDATDOK.VisibleIndex = -1
            colDATDOK.OptionsColumn.ShowInCustomizationForm = False

            colVPCZadnja.Visible = False
            colVPCZadnja.VisibleIndex = -1
            colVPCZadnja.OptionsColumn.ShowInCustomizationForm = False

            colPOPUSTZadnji.Visible = False
            colPOPUSTZadnji.VisibleIndex = -1
            colPOPUSTZadnji.OptionsColumn.ShowInCustomizationForm = False


            colRMS_POPUSTPOS.Visible = False
            colRMS_POPUSTPOS.VisibleIndex = -1
            colRMS_POPUSTPOS.OptionsColumn.ShowInCustomizationForm = False
        End If

    End Sub
    ''' <summary>
    ''' Captions come from LR by resource number and depend on isFakture. This method also sets the
    ''' checkbox Tags, which chkRabat0_CheckedChanged uses directly as DataView RowFilter
    ''' expressions.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(1822, -1)

        btnIzlaz.Text = LR(56, -1)
        btnPrint.Text = LR(160, -1)

        colRMZ_DOK.Caption = LR(451, -1)
        colART_RANG.Caption = LR(437, -1)
        colRMS_SIFRA.Caption = LR(181, -1)

        colART_KATBR.Caption = LR(340, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_GRUPA.Caption = LR(341, -1) & " #"
        colAGP_NAZIV.Caption = LR(341, -1)

        colRMS_ULAZ.Caption = LR(929, -1)
        colRMS_FC.Caption = LR(1206, -1)
        colMINMARZA.Caption = LR(2775, -1)
        colRMS_POPUSTPOS.Caption = LR(1077, -1) & " " & "%"

        If isFakture = True Then
            colRMS_VPC.Caption = LR(1215, -1) & " (Fakt)"
            colRMS_MPC.Caption = LR(1216, -1) & " (Fakt)"
            colSKC_CIJENABEZ.Caption = LR(1215, -1) & " (Neto)"
            colSKC_CIJENASA.Caption = LR(1216, -1) & " (Neto)"

            colVPCZadnja.Caption = LR(1215, -1) & " (Zadnja)"
            colVPCNETOZadnja.Caption = LR(1215, -1) & " (Neto zadnja)"

            colPOPUSTZadnji.Caption = LR(1077, -1) & " (Zadnja)"
            colDOK.Caption = LR(444, -1)
            colDATDOK.Caption = LR(939, -1)

            colART_RANG.Caption = LR(437, -1)

            chkRabat0.Text = LR(1077, -1) & " " & "= 0"
            chkVPCRazlicit.Text = String.Format("{0} <> {0} (Zadnja)", LR(1215, -1))
            colRazlikaVPC.Caption = "Razlika VPC % "
            ' The Tag must be a valid RowFilter expression over column names of the returned
            ' DataTable.
            chkVPCRazlicit.Tag = "SKC_CIJENABEZ<>VPCNETOZadnja"

        Else
            colVPCNETOZadnja.Caption = LR(1206, -1) & " (zadnja)"
            colRMS_VPC.Caption = LR(1215, -1) & " (Kalk)"
            colRMS_MPC.Caption = LR(1216, -1) & " (Kalk)"
            colSKC_CIJENABEZ.Caption = LR(1215, -1) & " (Cjen)"
            colSKC_CIJENASA.Caption = LR(1216, -1) & " (Cjen)"
            colRazlikaVPC.Caption = "Razlika VPC"
            colRazlikaMPC.Caption = "Razlika MPC"
            colRazlikaNC.Caption = "Razlika FC"

            chkRabat0.Text = "Promjenjena Fakturna cijena"
            chkRabat0.Tag = "RMS_FC<>VPCNETOZadnja"
            chkVPCRazlicit.Text = "Promjenjena VPC"
            chkVPCRazlicit.Tag = "RazlikaVPC<>0"
            colMarzaPosto.Caption = LR(1035, -1) + " %"

        End If

        ' The retail calculation button appears only for wholesale calculations.
        If myVrstaDokumenta = VrsteDokumenata.VeleprodajneKalkulacije Then
            cmdMP.Visible = True
        End If


    End Sub
    ''' <summary>
    ''' Each mode uses its own service query. When the result is Nothing or empty, the grid is
    ''' unbound and dvMain is left as it was, which is Nothing on the first load.
    ''' </summary>
    Private Sub PopulateGrid()

        Dim stavkeDT As New DataTable("Stavke")

        If isFakture = True Then
            stavkeDT = classServisiRM.KontrolaCijena_PopulateGrid_ZaFakture(zagID)
        Else
            stavkeDT = classServisiRM.KontrolaCijena_PopulateGrid(zagID)
        End If

        If Not stavkeDT Is Nothing Then
            If stavkeDT.Rows.Count > 0 Then
                dvMain = New DataView(stavkeDT)
                GCC.DataSource = dvMain
            Else
                GCC.DataSource = Nothing
            End If
        Else
            GCC.DataSource = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Only six fields are styled. A negative RowHandle marks rows that are not data rows, so those
    ''' are skipped. Invoice mode uses fixed checks, while calculation mode compares the differences
    ''' against the precision thresholds.
    ''' </summary>
    Private Sub gView_RowCellStyle(ByVal sender As Object, ByVal e As RowCellStyleEventArgs) Handles gView.RowCellStyle
        If e.Column.FieldName = "RazlikaNC" OrElse e.Column.FieldName = "RazlikaVPC" OrElse e.Column.FieldName = "RazlikaMPC" OrElse e.Column.FieldName = "RMS_POPUSTPOS" OrElse e.Column.FieldName = "RMS_VPC" OrElse e.Column.FieldName = "SKC_CIJENABEZ" Then
            If e.RowHandle >= 0 Then
                If isFakture = True Then
                    'ZA FAKTURE 
                    If e.Column.FieldName = "RMS_POPUSTPOS" Then
                        ' A line discount of exactly zero is shown in salmon.
                        If gView.GetRowCellValue(e.RowHandle, colRMS_POPUSTPOS) = 0D Then
                            e.Appearance.BackColor = System.Drawing.Color.LightSalmon
                        End If

                    ElseIf e.Column.FieldName = "SKC_CIJENABEZ" Then

                        ' Both prices go through FMDec with 2 before the comparison, so this check
                        ' uses two places regardless of gZ.
                        If FMDec(gView.GetRowCellValue(e.RowHandle, colSKC_CIJENABEZ), 2) <> FMDec(gView.GetRowCellValue(e.RowHandle, colVPCNETOZadnja), 2) Then
                            e.Appearance.BackColor = System.Drawing.Color.YellowGreen
                        End If


                    ElseIf e.Column.FieldName = "RazlikaVPC" Then
                        If gView.GetRowCellValue(e.RowHandle, colRazlikaVPC) <> 0D Then
                            e.Appearance.BackColor = System.Drawing.Color.YellowGreen
                        End If

                    End If

                Else

                    If e.Column.FieldName = "RazlikaNC" Then
                        ' Positive differences of at least one display unit turn aquamarine and
                        ' negative ones salmon. E.g. with gZ = 2, a RazlikaVPC of 0.01 is
                        ' aquamarine, -0.004 stays uncolored and -0.02 is salmon.
                        If gView.GetRowCellValue(e.RowHandle, colRazlikaNC) >= pozNC Then
                            e.Appearance.BackColor = System.Drawing.Color.Aquamarine
                        ElseIf gView.GetRowCellValue(e.RowHandle, colRazlikaNC) <= negNC Then
                            e.Appearance.BackColor = System.Drawing.Color.LightSalmon
                        End If
                    ElseIf e.Column.FieldName = "RazlikaVPC" Then
                        If gView.GetRowCellValue(e.RowHandle, colRazlikaVPC) >= pozVPC Then
                            e.Appearance.BackColor = System.Drawing.Color.Aquamarine
                        ElseIf gView.GetRowCellValue(e.RowHandle, colRazlikaVPC) <= negVPC Then
                            e.Appearance.BackColor = System.Drawing.Color.LightSalmon
                        End If
                    ElseIf e.Column.FieldName = "RazlikaMPC" Then
                        ' RazlikaMPC uses a fixed 0.01 threshold rather than a precision-based
                        ' one.
                        If gView.GetRowCellValue(e.RowHandle, colRazlikaMPC) >= 0.01D Then
                            e.Appearance.BackColor = System.Drawing.Color.Aquamarine
                        ElseIf gView.GetRowCellValue(e.RowHandle, colRazlikaMPC) <= -0.01D Then
                            e.Appearance.BackColor = System.Drawing.Color.LightSalmon

                        End If

                    End If
                End If


            End If


        End If


    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a comma-separated list of quoted RMS_SIFRA values, e.g. codes A1 and B2 give
    ''' 'A1','B2', from gView.RowCount rows, so the checkbox filter limits which articles are
    ''' passed. An empty grid passes an empty string.
    ''' </summary>
    Private Sub cmdMP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMP.Click
        Dim kalkMPForma As New KalkMPSvi
        kalkMPForma.myZagID = zagID
        kalkMPForma.myOpis = ""
        Dim lista As String = ""

        For i As Integer = 0 To (gView.RowCount - 1)
            If i = 0 Then
                lista = "'" & gView.GetRowCellValue(i, colRMS_SIFRA) & "'"
            Else
                lista = lista & ",'" & gView.GetRowCellValue(i, colRMS_SIFRA) & "'"
            End If
        Next
        kalkMPForma.myNizArtikala = lista
        kalkMPForma.MdiParent = Me.MdiParent
        kalkMPForma.Show()
    End Sub
    ''' <summary>
    ''' The export file name depends on the mode.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim nazFajla As String = ""
        If isFakture = True Then
            nazFajla = "KontrolaCijena_Fakture"
        Else
            nazFajla = "KontrolaCijena_Kalkulacije"
        End If
        Export_GV_Excel(gView, nazFajla, False)


    End Sub

    ''' <summary>
    ''' Fills the three header slots and three footer slots of the printable link, then builds the
    ''' document and opens a ribbon preview. The user's name and first surname initial always
    ''' appear; the current time is appended only when DatumNaDokumentima is set.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim reportHeader As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim reportSubtitle As String = Me.Text
        Dim reportCustomSubtitle As String = ""
        Dim reportFooter As String = My.Application.Info.Copyright
        ' DevExpress replaces this placeholder with the current page number and the total page
        ' count.
        Dim reportPage As String = "[Page # of Pages #]"
        Dim reportDateUser As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            reportDateUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            reportDateUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        ' Get the Report's Page Header/Footer
        Dim pageInfo As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)

        ' Clear the Header/Footer content of the Page Info
        pageInfo.Header.Content.Clear()
        ' The old content is cleared first, so repeated prints do not pile up earlier header and
        ' footer strings.
        pageInfo.Footer.Content.Clear()

        ' Specify the Page Header/Footer content 
        pageInfo.Header.Content.AddRange(New String() {reportHeader, reportSubtitle, reportCustomSubtitle})
        pageInfo.Footer.Content.AddRange(New String() {reportFooter, reportPage, reportDateUser})


        ' Create the Print Document
        PrintableComponentLink1.CreateDocument()

        ' Show the Print Preview window
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub
    ''' <summary>
    ''' The lookup has two entries: ID 0 saves the settings and ID 1 deletes them; both captions
    ''' come from LR.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim rasporedBDTable As New DataTable("Opcije")
        rasporedBDTable.Columns.Add("ID", Type.GetType("System.Int16"))
        rasporedBDTable.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim row As DataRow = rasporedBDTable.NewRow()

        row("ID") = 0
        row("Naziv") = LR(61, -1)
        rasporedBDTable.Rows.Add(row)

        row = rasporedBDTable.NewRow()
        row("ID") = 1
        row("Naziv") = LR(62, -1)
        rasporedBDTable.Rows.Add(row)


        cboOpcije.Properties.DataSource = rasporedBDTable
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim PCol3 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(PCol3)
    End Sub
    ''' <summary>
    ''' Saves or deletes the settings based on the chosen ID. EditValue is then reset to Nothing so
    ''' the same option can be picked again; that reset fires this handler again with Nothing, which
    ''' the null check skips.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading = False Then
            Dim EdVal As Object
            EdVal = cboOpcije.EditValue
            If EdVal Is Nothing = False Then
                Select Case EdVal.ToString
                    Case "0"
                        SaveUserSettings()
                    Case "1"
                        DeleteUserSettings()
                End Select
                cboOpcije.EditValue = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' Window size, location and start position are restored only when the layout file exists. Any
    ''' exception while reading the stored values is swallowed, so missing keys leave the designer
    ''' defaults in place.
    ''' </summary>
    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXML) = True Then
            GCC.ForceInitialize()
            gView.RestoreLayoutFromXml(putDoXML)
            Try
                ' The stored number is cast to FormStartPosition; SaveUserSettings writes 0, which
                ' is Manual, so the stored Location is used.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2))
                Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Writes the grid layout to putDoXML and stores Size, Location and StartUp under keys of the
    ''' form UserID|FormName|SettingName, the same keys LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()
        gView.SaveLayoutToXml(putDoXML)

        Dim settingSize As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        settingSize.SettingName = "Size"
        settingSize.Value1 = Me.ClientSize.Width
        settingSize.Value2 = Me.ClientSize.Height

        GetUser.UserSettings.Save(settingSize, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")
        Dim settingLoc As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        settingLoc.SettingName = "Location"
        settingLoc.Value1 = Me.Location.X
        settingLoc.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(settingLoc, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")


        Dim StartUp As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        StartUp.SettingName = "StartUp"
        StartUp.Value1 = 0
        StartUp.Value2 = 0
        GetUser.UserSettings.Save(StartUp, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
    End Sub
    ''' <summary>
    ''' Only the layout file is deleted, and the form closes so the next opening uses the designer
    ''' layout. Because LoadUserSettings requires that file, the stored size and location also stop
    ''' being applied. If no file exists, nothing happens and the form stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) = True Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Handles both checkboxes. Each checked box adds its Tag expression, and the two are joined
    ''' with AND; with both unchecked, the filter is empty and every row shows.
    ''' </summary>
    Private Sub chkRabat0_CheckedChanged(sender As Object, e As EventArgs) Handles chkVPCRazlicit.CheckedChanged, chkRabat0.CheckedChanged
        Dim filter As String = ""
        If Not dvMain Is Nothing Then
            If chkRabat0.Checked = True Then
                filter = chkRabat0.Tag
            End If
            If chkVPCRazlicit.Checked = True Then
                If String.IsNullOrWhiteSpace(filter) Then
                    filter = chkVPCRazlicit.Tag
                Else
                    filter = filter & " AND " & chkVPCRazlicit.Tag
                End If
            End If
            dvMain.RowFilter = filter
        End If
    End Sub
End Class
