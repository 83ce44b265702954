' Builds the list form at startup: the constructor marks the form as loading, sets myID to -1 and
' applies saved user settings, then the Load handler sets translated captions, binds the main grid
' to rows keyed by AUT_ID, sets button states and fills the lookup editors. isLoading stays True
' from construction until the last lookup is filled, so anything that checks it sees the whole
' startup as loading. Every data source comes from the first table of a DataSet returned by
' classServisiVozila, except the owner lookup, which takes a DataTable from classPartneri.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar

Imports System.Data
Imports System.ComponentModel

Partial Public Class SVVozila
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Public and Nothing until something outside the form assigns a SetVozilo delegate to it.
    ''' </summary>
    Public SetVoziloCallBack As SetVozilo = Nothing
    ''' <summary>
    ''' Fixed file name under the current user's Documents folder, so every instance of this form
    ''' resolves to the same path.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_SVVozila_GV.xml"
#Region "Loading"
    ''' <summary>
    ''' Order matters here: ButtonsEnabled reads GView.RowCount, so it must follow PopulateGrid.
    ''' Captions are set before any data is bound.
    ''' </summary>
    Private Sub SVVozila_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True

        Resursi()
        PopulateGrid()
        ButtonsEnabled()
        PopulateComboOpcije()
        PopulateCBOMarka()
        PopulateCBOOblik()
        PopulateCBOVrsta()
        PopulateRepVlasnik()
        isLoading = False
    End Sub
#End Region

#Region "Help"
    ''' <summary>
    ''' Opens help topic 2303. Setting e.Cancel to True stops the form's default help-button
    ''' handling, so the help cursor mode never starts.
    ''' </summary>
    Private Sub SVVozila_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(2303)
        e.Cancel = True
    End Sub
#End Region

#Region "Constructor"
    Public Sub New()
        isLoading = True
        ' myID is set to -1 before the designer code and the user settings run.
        myID = -1

        InitializeComponent()
        ' Called after InitializeComponent, so the designer-created controls already exist when it
        ' runs.
        LoadUserSettings()
    End Sub
#End Region

#Region "Resursi"
    ''' <summary>
    ''' Each caption comes from LR with a numeric key. Reusing one key keeps related captions
    ''' identical: 2934 labels the grid column, its tab and the column inside that tab.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(2879, -1)
        lblTIP.Text = LR(2941, -1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        colAUT_ID.Caption = "ID"
        colAUT_SASIJA.Caption = LR(2932, -1)
        colTREN_MOTOR.Caption = LR(2933, -1)
        colTREN_TABLICA.Caption = LR(2934, -1)
        colTREN_VLASNIK.Caption = LR(2286, -1)
        colTREN_VOZAC.Caption = LR(367, -1)
        colMODEL.Caption = LR(2076, -1)
        colOBLIK.Caption = LR(2935, -1)
        colVRSTA.Caption = LR(350, -1)
        colAUT_GODINAPROIZVODNJE.Caption = LR(2936, -1)
        colAUT_KUBIKAZA.Caption = LR(2937, -1)
        colAUT_SNAGA.Caption = LR(2938, -1)
        colAUT_KOMENTAR.Caption = LR(290, -1)
        colAUT_MJESTAZASJEDENJE.Caption = LR(2939, -1)
        colAUT_BOJA.Caption = LR(72, -1)
        colAUT_SERVISNAKNJIZICA.Caption = LR(2940, -1)

        Tab_Osnovno.Text = LR(281, -1)
        tab_Talice.Text = LR(2934, -1)
        tab_motor.Text = LR(2933, -1)
        tab_vlasnik.Text = LR(2286, -1)
        tab_vozaci.Text = LR(367, -1)
        tab_historija.Text = LR(1733, -1)

        lblSasija.Text = LR(2932, -1)
        lblBoja.Text = LR(72, -1)
        lblMarka.Text = LR(436, -1)
        lblOblik.Text = LR(2935, -1)
        lblVrsta.Text = LR(350, -1)
        lblGodina.Text = LR(2936, -1)
        ' The unit suffixes are appended here as literals and are not part of the looked-up text.
        lblKubikaza.Text = LR(2937, -1) + " cm3"
        lblSnaga.Text = LR(2938, -1) + " kW"
        lblServisna.Text = LR(2940, -1)
        lblSjedenje.Text = LR(2939, -1)
        lblKomentar.Text = LR(290, -1)
        lblDatumProdaje.Text = LR(2942, -1)
        lblGarancija.Text = LR(345, -1)

        colTA_BROJTABLICE.Caption = LR(2934, -1)
        colTA_DATUM.Caption = LR(261, -1)

        colMOT_BROJMOTORA.Caption = LR(2943, -1)
        colMOT_DATUMUGRADNJE.Caption = LR(2944, -1)
        colMOT_VRSTAMOTORA.Caption = LR(2945, -1)

        colVL_PARTNERID.Caption = LR(2286, -1)
        colVL_DATUM.Caption = LR(261, -1)

        colVO_IME.Caption = LR(359, -1)
        ' A few captions, such as this one and "km", are literals and do not change with the
        ' language.
        colVO_JMBG.Caption = "JMBG"
        colVO_ADRESA.Caption = LR(272, -1)
        colVO_TELEFON.Caption = LR(274, -1)
        colVO_NAPOMENA.Caption = LR(290, -1)

        colHI_KM.Caption = "km"
        colHI_DATUM.Caption = LR(261, -1)
        colHI_IDSERVISER.Caption = LR(1409, -1)
        colHI_SIFRA.Caption = LR(181, -1)

        ' The second set of history columns gets exactly the same captions as the first.
        colHI_KM2.Caption = "km"
        colHI_DATUM2.Caption = LR(261, -1)
        colHI_IDSERVISER2.Caption = LR(1409, -1)
        colHI_SIFRA2.Caption = LR(181, -1)

        PopUpPrint_Historija.Caption = LR(1733, -1)
    End Sub
#End Region

#Region "Button enabled"
    Private Sub ButtonsEnabled()
        ' With no rows, edit, delete and print are disabled; otherwise all three are enabled.
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If
        ' Offline mode overrides the row-count result and also disables New. Print keeps whatever
        ' state the row count gave it.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If
    End Sub
#End Region

#Region "Popuni grid"
    Private Sub PopulateGrid()
        SetHourGlass(True)
        Dim PopulateGridDataSet As DataSet = classServisiVozila.Vozila_PopulateGrid()
        Dim workTable As DataTable = PopulateGridDataSet.Tables(0)
        ' Setting AUT_ID as the primary key lets rows be located by ID, and the DataTable rejects
        ' duplicate or null AUT_ID values.
        workTable.PrimaryKey = New DataColumn() {workTable.Columns("AUT_ID")}
        GControl.DataSource = workTable

        workTable.Dispose()
        ' Called again here, so a grid refresh after a change also updates the buttons.
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub
#End Region

#Region "Popuni CBO-Marka"
    ''' <summary>
    ''' The lookup stores MO_ID as its value and shows PraviNaziv. Columns.Add appends on every
    ''' call, so each run adds another column.
    ''' </summary>
    Private Sub PopulateCBOMarka()
        SetHourGlass(True)

        Dim PopulateCBOMarkaDataSet As DataSet = classServisiVozila.Vozila_PopulateMarka()
        Dim workTable As DataTable = PopulateCBOMarkaDataSet.Tables(0)
        cboMarka.Properties.DataSource = workTable
        cboMarka.Properties.ValueMember = "MO_ID"
        cboMarka.Properties.DisplayMember = "PraviNaziv"

        Dim column As LookUpColumnInfo
        column = New LookUpColumnInfo("PraviNaziv", "Model", 100)
        cboMarka.Properties.Columns.Add(column)

        SetHourGlass(False)
    End Sub
#End Region

#Region "Popuni CBO-Oblik"
    ''' <summary>
    ''' Same pattern as the Marka lookup: OB_ID is the value and OB_NAZIV is the shown text.
    ''' </summary>
    Private Sub PopulateCBOOblik()
        SetHourGlass(True)

        Dim PopulateCBOOblikDataSet As DataSet = classServisiVozila.Vozila_PopulateOblik()
        Dim workTable As DataTable = PopulateCBOOblikDataSet.Tables(0)
        cboOblik.Properties.DataSource = workTable
        cboOblik.Properties.ValueMember = "OB_ID"
        cboOblik.Properties.DisplayMember = "OB_NAZIV"

        Dim column As LookUpColumnInfo
        column = New LookUpColumnInfo("OB_NAZIV", "Oblik", 100)
        cboOblik.Properties.Columns.Add(column)

        SetHourGlass(False)
    End Sub
#End Region

#Region "Popuni CBO-Vrsta"
    ''' <summary>
    ''' Same pattern again: VV_ID is the value and VV_NAZIV is the shown text.
    ''' </summary>
    Private Sub PopulateCBOVrsta()
        SetHourGlass(True)

        Dim PopulateCBOVrstaDataSet As DataSet = classServisiVozila.Vozila_PopulateVrsta()
        Dim workTable As DataTable = PopulateCBOVrstaDataSet.Tables(0)
        cboVrsta.Properties.DataSource = workTable
        cboVrsta.Properties.ValueMember = "VV_ID"
        cboVrsta.Properties.DisplayMember = "VV_NAZIV"

        Dim column As LookUpColumnInfo
        column = New LookUpColumnInfo("VV_NAZIV", "Vrsta", 100)
        cboVrsta.Properties.Columns.Add(column)

        SetHourGlass(False)
    End Sub
#End Region

#Region "Popuni RepVlasnik"
    ''' <summary>
    ''' Repository lookup for grid cells: VM is the stored value and DM is both the shown text and
    ''' the single visible column.
    ''' </summary>
    Private Sub PopulateRepVlasnik()
        Dim dt As New DataTable
        dt = classPartneri.PopulateCheckComboBox2()
        repVlasnik.DataSource = dt
        repVlasnik.ValueMember = "VM"
        repVlasnik.DisplayMember = "DM"

        Dim column As LookUpColumnInfo
        column = New LookUpColumnInfo("DM", "DM", 100)
        repVlasnik.Columns.Add(column)

        dt.Dispose()
    End Sub
#End Region

End Class
