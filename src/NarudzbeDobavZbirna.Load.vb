' Sets up a supplier-order form: the constructor applies number formats and reads a company
' setting, and Load fills the lists and grids in a fixed order. Load also opens the detail grids
' for the first row of GVSta. The flag isLoading stays True from construction until Load ends.
' FormClosing disposes the two DataTables the form holds.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports DevExpress.Charts.Native
Imports DevExpress.Data.Filtering
Imports DevExpress.DXperience.Demos
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraWaitForm
Partial Public Class NarudzbeDobavZbirna
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Named "StaX"; the form disposes it in FormClosing.
    ''' </summary>
    Private dtStaX As New DataTable("StaX")
    ''' <summary>
    ''' Starts True, so it already holds during construction; Load clears it only after every
    ''' populate call there has returned.
    ''' </summary>
    Private isLoading As Boolean = True

    ''' <summary>
    ''' The four paths share the user's My Documents folder and differ only in the file-name suffix.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ZbrNar_GV.xml"
    Private putDoXML2 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ZbrNar_GV2.xml"
    Private putDoXML3 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ZbrNar_GV3.xml"
    Private putDoXML4 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ZbrNar_GV4.xml"
    Private Sub NarudzbeDobavZbirna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateCjenovnikDobavljacaASYNC()
        PopulateComboOpcije()

        PopulateGrid()
        PopulateLookupPartnera()
        ' With an empty grid, focusing and reading row 0 would yield no values, so the detail load
        ' is skipped.
        If GVSta.RowCount > 0 Then
            GVSta.FocusedRowHandle = 0
            Dim artBrOrg As String = ""
            ' A DBNull cell would fail conversion to String, so artBrOrg then stays "".
            If Not IsDBNull(GVSta.GetFocusedRowCellValue(colART_ORGBROJ)) Then
                artBrOrg = GVSta.GetFocusedRowCellValue(colART_ORGBROJ)
            End If
            PopulateGridova_Nabavke_Cjenovnika_ASYNC(GVSta.GetFocusedRowCellValue(colNAS_ID), GVSta.GetFocusedRowCellValue(colNAS_SIFRA), artBrOrg)
        End If

        isLoading = False
    End Sub
    ''' <summary>
    ''' Each table is checked for Nothing before disposal, so closing works even if a table was
    ''' never created.
    ''' </summary>
    Private Sub NarudzbeDobavZbirna_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If dtStaX IsNot Nothing Then dtStaX.Dispose()
        If puniCjenovnikDobavljacaDT IsNot Nothing Then puniCjenovnikDobavljacaDT.Dispose()
    End Sub
    Private isNew As Boolean = False
    Public Sub New()
        InitializeComponent()
        LoadUserSettings()
        ' The format is "n" plus a digit count, so gNC = 2 gives "n2", a number with two decimals.
        colCD_NC2.DisplayFormat.FormatString = "n" & gNC
        colCD_NCNETO2.DisplayFormat.FormatString = "n" & gNC

        colNAS_KOLICINA.DisplayFormat.FormatString = "n" & gK
        colNAS_NARUCITI.DisplayFormat.FormatString = "n" & gK
        colNAS_PRENOS.DisplayFormat.FormatString = "n" & gK
        colNAS_ZAOSTATAK.DisplayFormat.FormatString = "n" & gK
        colNAS_ODBIJENO.DisplayFormat.FormatString = "n" & gK
        colNASX_KOLICINA.DisplayFormat.FormatString = "n" & gK

        colNASX_NC.DisplayFormat.FormatString = "n" & gNC

        colRASPOLOZIVO.DisplayFormat.FormatString = "n" & gK

        ' Display, edit, mask and Precision all get the same digit count, so the value shown
        ' matches the value typed.
        ceNC.Properties.DisplayFormat.FormatString = "n" & gNC
        ceNC.Properties.EditFormat.FormatString = "n" & gNC
        ceNC.Properties.Mask.EditMask = "n" & gNC
        ceNC.Properties.Precision = gNC

        ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        ceKolicina.Properties.Mask.EditMask = "n" & gK
        ceKolicina.Properties.Precision = gK

        ceUkupnoNaruceno.Properties.DisplayFormat.FormatString = "n" & gK
        ceUkupnoNaruceno.Properties.EditFormat.FormatString = "n" & gK
        ceUkupnoNaruceno.Properties.Mask.EditMask = "n" & gK
        ceUkupnoNaruceno.Properties.Precision = gK

        cePotrebno.Properties.DisplayFormat.FormatString = "n" & gK
        cePotrebno.Properties.EditFormat.FormatString = "n" & gK
        cePotrebno.Properties.Mask.EditMask = "n" & gK
        cePotrebno.Properties.Precision = gK

        ' Enum ToString gives the member name, so the key is "CD_CentralnoSklad"; without that
        ' entry CentralnoSkladiste stays 0.
        If FirmaSettings.Contains($"{FirmaSettingsEnum.CD_.ToString & CENTRALNOSKLAD }") Then
            CentralnoSkladiste = FirmaSettings($"{FirmaSettingsEnum.CD_.ToString & CENTRALNOSKLAD }").Value1
        End If


    End Sub

    Private Const CENTRALNOSKLAD As String = "CentralnoSklad"
    Private CentralnoSkladiste As Integer = 0
    ''' <summary>
    ''' Close raises FormClosing, which disposes the tables.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        Me.Close()

    End Sub


End Class
