' Drives a price-list grid form. The constructor sets numeric display and edit formats from
' modConstants precision values, loads user settings, hides purchase-price and margin controls for
' users without the profit right, and reads an optional price-warehouse setting. Load runs the
' setup helpers, bolds one of the two price fields depending on warehouse kind, and seeds the
' grid's auto-filter row from the caller's value according to VrstaPoziva. KeyDown adds F9–F12
' quick filters, and ButtonsEnabled combines row count, offline mode and user rights. The
' isLoading and isLoadingBoje flags are raised at the start of Load; only isLoadingBoje is cleared
' at its end.
Imports DevExpress.XtraGrid

Partial Public Class CjenovnikForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Global deklaracije"
  ''' <summary>
  ''' Cleared and disposed in FormClosing, so nothing may use it after the form starts closing.
  ''' </summary>
  Private dtTLV As New DataTable
  Private isLoading As Boolean = True
  Private isLoadingBoje As Boolean = True
  ''' <summary>
  ''' Built once per instance from the user's Documents folder plus a fixed file name.
  ''' </summary>
  Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CjenovnikForm_GV.xml"
  Private curSklad As Int16 = 0
  ''' <summary>
  ''' Row filter expression that keeps only rows whose SKC_AKTIVNO is non-zero.
  ''' </summary>
  Private myFilter As String = "SKC_AKTIVNO<>0"

  Private isLockedWindow As Boolean = False
  Private _OldAktivno As Boolean = True
  Private dsVrati As New DataSet
  Private isVrati As Boolean = False
  ''' <summary>
  ''' Stays 0 unless the constructor finds the matching firm setting.
  ''' </summary>
  Private SkladisteCijena As Integer = 0

  Private _FilterSkladista As Int16 = 0

  Private jesamPlusNC As Boolean = False

#End Region

  Public Sub New()
    InitializeComponent()
    ' Each format is "n" followed by a digit count, so a precision value of 3 yields "n3", which
    ' shows three decimals with group separators.
    colSKC_NC.DisplayFormat.FormatString = "n" & modConstants.gNC
    colSKC_CIJENABEZ.DisplayFormat.FormatString = "n" & modConstants.gZ
    ' The price with tax is fixed at two decimals rather than taking a module setting, both here
    ' and in ceCijenaSa below.
    colSKC_CIJENASA.DisplayFormat.FormatString = "n" & 2
    colSKC_MINKOL.DisplayFormat.FormatString = "n" & modConstants.gK
    colSKC_MAXKOL.DisplayFormat.FormatString = "n" & modConstants.gK
    colSKC_POS_APOTEKACIJENABEZ.DisplayFormat.FormatString = "n" & modConstants.gZ
    colSKC_POS_UDIOZAVODA.DisplayFormat.FormatString = "n" & modConstants.gZ
    colSKC_MINMARZA.DisplayFormat.FormatString = "n" & modConstants.gZ

    ' Display format, edit format, mask and Precision get the same digit count so that a typed
    ' value and a shown value round alike.
    ceNC.Properties.DisplayFormat.FormatString = "n" & modConstants.gNC
    ceNC.Properties.EditFormat.FormatString = "n" & modConstants.gNC
    ceNC.Properties.Mask.EditMask = "n" & modConstants.gNC
    ceNC.Properties.Precision = modConstants.gNC

    ceMarzaPos.Properties.DisplayFormat.FormatString = "n" & modConstants.gZ
    ceMarzaPos.Properties.EditFormat.FormatString = "n" & modConstants.gZ
    ceMarzaPos.Properties.Mask.EditMask = "n" & modConstants.gZ
    ceMarzaPos.Properties.Precision = modConstants.gZ

    ceMarza.Properties.DisplayFormat.FormatString = "n" & modConstants.gZ
    ceMarza.Properties.EditFormat.FormatString = "n" & modConstants.gZ
    ceMarza.Properties.Mask.EditMask = "n" & modConstants.gZ
    ceMarza.Properties.Precision = modConstants.gZ

    ceCijenaBez.Properties.DisplayFormat.FormatString = "n" & modConstants.gZ
    ceCijenaBez.Properties.EditFormat.FormatString = "n" & modConstants.gZ
    ceCijenaBez.Properties.Mask.EditMask = "n" & modConstants.gZ
    ceCijenaBez.Properties.Precision = modConstants.gZ

    cePorez.Properties.DisplayFormat.FormatString = "n" & modConstants.gZ
    cePorez.Properties.EditFormat.FormatString = "n" & modConstants.gZ
    cePorez.Properties.Mask.EditMask = "n" & modConstants.gZ
    cePorez.Properties.Precision = modConstants.gZ

    ceCijenaSa.Properties.DisplayFormat.FormatString = "n" & 2
    ceCijenaSa.Properties.EditFormat.FormatString = "n" & 2
    ceCijenaSa.Properties.Mask.EditMask = "n" & 2
    ceCijenaSa.Properties.Precision = 2

    ceMinKol.Properties.DisplayFormat.FormatString = "n" & modConstants.gK
    ceMinKol.Properties.EditFormat.FormatString = "n" & modConstants.gK
    ceMinKol.Properties.Mask.EditMask = "n" & modConstants.gK
    ceMinKol.Properties.Precision = modConstants.gK

    ceMaxKol.Properties.DisplayFormat.FormatString = "n" & modConstants.gK
    ceMaxKol.Properties.EditFormat.FormatString = "n" & modConstants.gK
    ceMaxKol.Properties.Mask.EditMask = "n" & modConstants.gK
    ceMaxKol.Properties.Precision = modConstants.gK

    ceApotekaCijenaBez.Properties.DisplayFormat.FormatString = "n" & modConstants.gZ
    ceApotekaCijenaBez.Properties.EditFormat.FormatString = "n" & modConstants.gZ
    ceApotekaCijenaBez.Properties.Mask.EditMask = "n" & modConstants.gZ
    ceApotekaCijenaBez.Properties.Precision = modConstants.gZ

    ceudioZavoda.Properties.DisplayFormat.FormatString = "n" & modConstants.gZ
    ceudioZavoda.Properties.EditFormat.FormatString = "n" & modConstants.gZ
    ceudioZavoda.Properties.Mask.EditMask = "n" & modConstants.gZ
    ceudioZavoda.Properties.Precision = modConstants.gZ

    ceMinMarza.Properties.DisplayFormat.FormatString = "n" & modConstants.gZ
    ceMinMarza.Properties.EditFormat.FormatString = "n" & modConstants.gZ
    ceMinMarza.Properties.Mask.EditMask = "n" & modConstants.gZ
    ceMinMarza.Properties.Precision = modConstants.gZ

    LoadUserSettings()

    ' A Profit right of 0 hides the purchase price and margin editors, their labels and the
    ' column; VisibleIndex -1 together with ShowInCustomizationForm False keeps the user from
    ' restoring the column through grid customization.
    If GetUser().UserRights(gFirmaGUID).Profit = 0 Then
      ceNC.Visible = False
      ceMarzaPos.Visible = False
      ceMarza.Visible = False
      lblNC.Visible = False
      lblMarza.Visible = False
      colSKC_NC.Visible = False
      colSKC_NC.VisibleIndex = -1
      colSKC_NC.OptionsColumn.ShowInCustomizationForm = False

    End If
    ' The key is the enum name joined with LOKALNICJENOVNIK; CInt throws if Value1 is not numeric.
    If FirmaSettings.Contains(FirmaSettingsEnum.CD_.ToString & LOKALNICJENOVNIK) Then
      SkladisteCijena = CInt(FirmaSettings(FirmaSettingsEnum.CD_.ToString & LOKALNICJENOVNIK).Value1)
    End If
  End Sub

#Region "Metode"

  ''' <summary>
  ''' Warehouse kinds 1, 2 and 3 open their own help chapter, and any other kind opens none;
  ''' e.Cancel suppresses the form's default help-button handling in every case.
  ''' </summary>
  Private Sub CjenovnikForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
    Select Case Me._VrstaSkladista
      Case 1
        HelpPoziv(PoglavljeHelpa.Veleprodaja_Cjenovnik)
      Case 2
        HelpPoziv(PoglavljeHelpa.Maloprodaja_Cjenovnik)
      Case 3
        HelpPoziv(PoglavljeHelpa.Proizvodnja_Cjenovnik)
    End Select
    e.Cancel = True
  End Sub

  Private Sub CjenovnikForm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    ' Shortcuts work only when the form was opened with a call kind other than BezOznake and a
    ' real data row has focus, not the auto-filter row.
    If VrstaPoziva <> VrstaPozivaEnum.BezOznake Then
      If GView.RowCount = 0 OrElse (GView.FocusedRowHandle = GridControl.InvalidRowHandle Or GView.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
        Return
      End If

      ' F9, F10, F11 and F12 filter by the focused row's group, brand, rank or substitute value; a
      ' null or DBNull cell converts to an empty string and is ignored.
      Select Case e.KeyCode
        Case Keys.F9
          Dim vrijednost As String = Convert.ToString(GView.GetFocusedRowCellValue(colGRUPA))
          If Not String.IsNullOrEmpty(vrijednost) Then
            ' Sorting is reset to catalog number ascending before the filter is replaced.
            Me.GView.SortInfo.ClearAndAddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colART_KATBR, DevExpress.Data.ColumnSortOrder.Ascending)})
            ' BeginUpdate/EndUpdate group the filter clear and the new auto-filter value into one
            ' refresh; clearing first means the new value replaces any earlier filter.
            GView.BeginUpdate()
            GView.ClearColumnsFilter()
            GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colGRUPA, vrijednost)
            GView.EndUpdate()
          End If

        Case Keys.F10
          Dim vrijednost As String = Convert.ToString(GView.GetFocusedRowCellValue(colART_MARKA))
          If Not String.IsNullOrEmpty(vrijednost) Then
            Me.GView.SortInfo.ClearAndAddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colART_KATBR, DevExpress.Data.ColumnSortOrder.Ascending)})
            GView.BeginUpdate()
            GView.ClearColumnsFilter()
            GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colART_MARKA, vrijednost)
            GView.EndUpdate()
          End If

        Case Keys.F11
          Dim vrijednost As String = Convert.ToString(GView.GetFocusedRowCellValue(colART_RANG))
          If Not String.IsNullOrEmpty(vrijednost) Then
            Me.GView.SortInfo.ClearAndAddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colART_KATBR, DevExpress.Data.ColumnSortOrder.Ascending)})
            GView.BeginUpdate()
            GView.ClearColumnsFilter()
            GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colART_RANG, vrijednost)
            GView.EndUpdate()
          End If

        Case Keys.F12
          Dim vrijednost As String = Convert.ToString(GView.GetFocusedRowCellValue(colART_ZAMJENSKI))
          If Not String.IsNullOrEmpty(vrijednost) Then
            Me.GView.SortInfo.ClearAndAddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colART_KATBR, DevExpress.Data.ColumnSortOrder.Ascending)})
            GView.BeginUpdate()
            GView.ClearColumnsFilter()
            GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colART_ZAMJENSKI, vrijednost)
            GView.EndUpdate()
          End If
      End Select
    End If

  End Sub

  ''' <summary>
  ''' The loading flags go up before the setup helpers run, so they are set while those helpers
  ''' work.
  ''' </summary>
  Private Sub CjenovnikForm_Load(sender As Object, e As EventArgs) Handles Me.Load
    isLoading = True
    isLoadingBoje = True
    Resursi()
    InicijalizacijaDVzaGRID()
    PopulateTLV_Ext()
    PopulateComboOpcije()

    ' A retail warehouse emphasizes the price with tax, and every other kind emphasizes the price
    ' without tax; UseFont is switched together with the font so that only the bold editor
    ' overrides its default appearance.
    If _VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
      lblCijenaSa.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
      ceCijenaSa.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
      ceCijenaSa.Properties.Appearance.Options.UseFont = True

      lblCijenaBez.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular)
      ceCijenaBez.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular)
      ceCijenaBez.Properties.Appearance.Options.UseFont = False

    Else
      lblCijenaSa.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular)
      ceCijenaSa.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Regular)
      ceCijenaSa.Properties.Appearance.Options.UseFont = False

      lblCijenaBez.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
      ceCijenaBez.Properties.Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
      ceCijenaBez.Properties.Appearance.Options.UseFont = True

    End If

    SetHourGlass(False)

    ' Sifra, Naziv and KatBr sort by their column and put the cleaned sender value into that
    ' column's auto-filter cell; Zamjenski filters without changing the sort; BarKod only shows
    ' the New button; BezOznake hides it.
    Select Case VrstaPoziva
      Case VrstaPozivaEnum.BezOznake
        btnNovi.Visible = False

      Case VrstaPozivaEnum.Sifra
        GView.SortInfo.ClearAndAddRange(New Columns.GridColumnSortInfo() {New Columns.GridColumnSortInfo(colSKC_SIFRA, DevExpress.Data.ColumnSortOrder.Ascending)})

        GView.BeginUpdate()
        GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colSKC_SIFRA, OcistiPrenos(PosiljalacVrijednost))
        GView.EndUpdate()
        btnNovi.Visible = True

      Case VrstaPozivaEnum.Naziv
        GView.SortInfo.ClearAndAddRange(New Columns.GridColumnSortInfo() {New Columns.GridColumnSortInfo(colART_NAZIV, DevExpress.Data.ColumnSortOrder.Ascending)})

        GView.BeginUpdate()
        GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colART_NAZIV, OcistiPrenos(PosiljalacVrijednost))
        GView.EndUpdate()
        btnNovi.Visible = True

      Case VrstaPozivaEnum.KatBr
        GView.SortInfo.ClearAndAddRange(New Columns.GridColumnSortInfo() {New Columns.GridColumnSortInfo(colART_KATBR, DevExpress.Data.ColumnSortOrder.Ascending)})

        GView.BeginUpdate()
        GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colART_KATBR, OcistiPrenos(PosiljalacVrijednost))
        GView.EndUpdate()
        btnNovi.Visible = True

      Case VrstaPozivaEnum.BarKod
        btnNovi.Visible = True

      Case VrstaPozivaEnum.Zamjenski
        GView.BeginUpdate()
        GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colART_ZAMJENSKI, OcistiPrenos(PosiljalacVrijednost))
        GView.EndUpdate()
        btnNovi.Visible = True

    End Select

    ' Focus goes to the grid, and the first row is focused and selected only if the filter left
    ' any rows.
    GControl.Focus()
    GControl.Select()
    If GView.RowCount > 0 Then
      GView.FocusedRowHandle = 0
      GView.SelectRow(0)
    End If

    ' When a code was passed in, the label joins two localized texts around it, and
    ' _JeNeaktivnaUCjenovniku chooses the trailing text.
    If Not String.IsNullOrEmpty(_SifraAkoJeIma) Then
      If _JeNeaktivnaUCjenovniku Then
        lblSifraAkoJeIma.Text = LR(181, -1) & " " & _SifraAkoJeIma & " " & LR(2893, -1)
      Else
        lblSifraAkoJeIma.Text = LR(181, -1) & " " & _SifraAkoJeIma & " " & LR(2894, -1)
      End If

      lblSifraAkoJeIma.Visible = True
    End If

    ' Only the colour-loading flag is cleared here; isLoading keeps the value set at the start of
    ' Load.
    isLoadingBoje = False

  End Sub

  Private Sub CjenovnikForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    ' isLoading is raised again before the table is cleared and disposed.
    isLoading = True

    If dtTLV IsNot Nothing Then
      dtTLV.Clear()
      dtTLV.Dispose()
    End If
  End Sub

  ''' <summary>
  ''' Funkcija stavlja Enabled=false ili Enabled=true, ovisno jeli ima rekorda ili ne
  ''' </summary>
  Private Sub ButtonsEnabled()

    ' Edit and Delete are enabled only when dvMain exists and has at least one row.
    If dvMain IsNot Nothing Then
      If dvMain.Count > 0 Then
        btnIzmjeni.Enabled = True
        btnBrisi.Enabled = True

      Else
        btnIzmjeni.Enabled = False
        btnBrisi.Enabled = False

      End If

    Else 'dvMain je Nothing

      btnIzmjeni.Enabled = False
      btnBrisi.Enabled = False

    End If

    ' Offline mode disables Edit and Delete whatever the row count.
    If gOnlineOffLine = OnlineOffLine.OffLine Then
      btnIzmjeni.Enabled = False
      btnBrisi.Enabled = False
    End If

    ' A Cjenovnici right of 1 or less also disables New and Servisi; this method only ever turns
    ' those two off and never turns them back on.
    If GetUser.UserRights(gFirmaGUID).Cjenovnici <= 1 Then
      btnIzmjeni.Enabled = False
      btnBrisi.Enabled = False
      btnNovi.Enabled = False
      btnServisi.Enabled = False
    End If

  End Sub
#End Region

End Class
