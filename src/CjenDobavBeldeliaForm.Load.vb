' Sets up a DevExpress form whose grids and editors display numbers at configured precisions. The
' constructor loads user settings, docks the split container and applies display, edit and mask
' formats built from the shared values gNC, gZ and gK, so those values must be set before the form
' is constructed. It also adds columns to a two-column table, builds a three-stop color blend,
' reads an optional firm setting into SkladisteCijena and sets the row highlight colors. The Load
' handler then raises isLoading, clears the labels, runs resource and option setup, fills the
' combo boxes and lookup, and finally populates the main grid.
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting

Partial Public Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Dim isLoading As Boolean = False
    ''' <summary>
    ''' Six file paths are fixed at construction under the current user's Documents folder, and they
    ''' differ only by file name.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CjenDob_GV.xml"
    Dim putDoXML2 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CjenPriv_GV2.xml"
    Dim putDoXML3 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CjenPriv_GV3.xml"
    Dim putDoXML4 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CjenPriv_GV4.xml"
    Dim putDoXML5 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CjenPriv_GV5.xml"
    Dim putDoXML6 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CjenPriv_Neakt.xml"
    Dim oldUsername As String = ""
    Dim oldPassword As String = ""
    Dim oldCertifikat As String = ""
    Dim oldCertLozinka As String = ""
    ''' <summary>
    ''' The table is created with only its name; its Sifra and Naziv string columns are added in the
    ''' constructor.
    ''' </summary>
    Dim dtDobav As DataTable = New DataTable("Dobavljaci")
    Dim bDodaoDobavKol As Boolean = False
    Dim odabraniDobavljac As String = ""
    ''' <summary>
    ''' Stays 0 unless the firm settings contain the key that the constructor checks.
    ''' </summary>
    Dim SkladisteCijena As Integer = 0
    Dim brisiFilterNaCjenovniku As Boolean = True

    ''' <summary>
    ''' Eight strings, four of them empty.
    ''' </summary>
    Private ColumnHints As String() = {"Number automatically assigned to new product.",
                                   "",
                                   "Quantity per unit (e.g., 24-count case, 1-liter bottle).",
                                   "",
                                   "",
                                   "",
                                   "Minimum units to maintain in stock.",
                                   "Yes - means item is no longer available."}

    Dim bVecPozvaoPunjenjePunogCjenovnika As Boolean = False
    Dim mojOriginalBroj As String = ""

    Public Sub New()
        InitializeComponent()
        ' User settings are loaded right after the designer controls exist and before any of the
        ' formats below are applied.
        LoadUserSettings()
        '---------------------------------------------------------------------
        SplitContainerTP1.Anchor = AnchorStyles.None
        ' Clearing the anchor and docking to Fill makes the split container take the whole client
        ' area of its parent.
        SplitContainerTP1.Dock = DockStyle.Fill
        '---------------------------------------------------------------------
        colSKC_NC.DisplayFormat.FormatString = "n" & gNC
        colSKC_CIJENABEZ.DisplayFormat.FormatString = "n" & gZ
        ' Unlike the columns around it, this one is fixed at two decimals regardless of the shared
        ' precision values.
        colSKC_CIJENASA.DisplayFormat.FormatString = "n" & 2
        colSKC_MINKOL.DisplayFormat.FormatString = "n" & gK
        colSKC_MAXKOL.DisplayFormat.FormatString = "n" & gK
        colSKC_MINMARZA.DisplayFormat.FormatString = "n" & gZ

        colSKC_NCn.DisplayFormat.FormatString = "n" & gNC
        colSKC_CIJENABEZn.DisplayFormat.FormatString = "n" & gZ
        colSKC_CIJENASAn.DisplayFormat.FormatString = "n" & 2
        colSKC_MINKOLn.DisplayFormat.FormatString = "n" & gK
        colSKC_MAXKOLn.DisplayFormat.FormatString = "n" & gK
        colSKC_MINMARZAn.DisplayFormat.FormatString = "n" & gZ

        colCD_NC.DisplayFormat.FormatString = "n" & gNC
        colCD_NCNETO.DisplayFormat.FormatString = "n" & gNC
        colCD_CIJENABEZ.DisplayFormat.FormatString = "n" & gZ
        colCD_MARZAPOS.DisplayFormat.FormatString = "n" & gZ

        ceNC.Properties.DisplayFormat.FormatString = "n" & gNC
        ceNC.Properties.EditFormat.FormatString = "n" & gNC
        ceNC.Properties.Mask.EditMask = "n" & gNC
        ceNC.Properties.Precision = gNC

        ' Arithmetic binds tighter than &, so gZ + 1 is added first; with gZ = 2 the format is
        ' "n3", one decimal more than the gZ columns. Display, edit, mask and Precision are kept
        ' equal so typed and shown values agree.
        cePopust.Properties.DisplayFormat.FormatString = "n" & gZ + 1
        cePopust.Properties.EditFormat.FormatString = "n" & gZ + 1
        cePopust.Properties.Mask.EditMask = "n" & gZ + 1
        cePopust.Properties.Precision = gZ + 1

        ceNCNeto.Properties.DisplayFormat.FormatString = "n" & gNC
        ceNCNeto.Properties.EditFormat.FormatString = "n" & gNC
        ceNCNeto.Properties.Mask.EditMask = "n" & gNC
        ceNCNeto.Properties.Precision = gNC

        ceMarza.Properties.DisplayFormat.FormatString = "n" & gZ + 1
        ceMarza.Properties.EditFormat.FormatString = "n" & gZ + 1
        ceMarza.Properties.Mask.EditMask = "n" & gZ + 1
        ceMarza.Properties.Precision = gZ + 1

        ceVPC.Properties.DisplayFormat.FormatString = "n" & gZ
        ceVPC.Properties.EditFormat.FormatString = "n" & gZ
        ceVPC.Properties.Mask.EditMask = "n" & gZ
        ceVPC.Properties.Precision = gZ
        '---------------------------------------------------------------------
        dtDobav.Columns.Add("Sifra", GetType(String))
        dtDobav.Columns.Add("Naziv", GetType(String))
        '---------------------------------------------------------------------
        kolorBlend = New ColorBlend With {
            .Colors = New Color() {Color.Orange, Color.White, Color.OrangeRed},
            .Positions = New Single() {0.0F, 0.5F, 1.0F}
        }
        '---------------------------------------------------------------------
        If FirmaSettings().Contains(FirmaSettingsEnum.CD_.ToString + LOKALNICJENOVNIK) Then
            ' The key is the CD_ enum name joined with LOKALNICJENOVNIK. CInt throws if Value1
            ' cannot be converted, which would stop construction.
            SkladisteCijena = CInt(FirmaSettings()(FirmaSettingsEnum.CD_.ToString + LOKALNICJENOVNIK).Value1)
        End If
        '---------------------------------------------------------------------
        gvCijene.Appearance.SelectedRow.BackColor = Color.FromArgb(30, 0, 0, 240)
        ' An alpha of 60 against 30 makes the focused row twice as opaque as other selected rows
        ' over the same blue.
        gvCijene.Appearance.FocusedRow.BackColor = Color.FromArgb(60, 0, 0, 240)

    End Sub

    Private Sub CjenDobavBeldeliaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Raised before any combo box or grid is filled and not reset within this handler.
        isLoading = True

        ' The labels start blank and at zero until data is loaded.
        lblNajnizaNC.Text = String.Empty
        lblCount.Text = "0"

        Resursi()
        PopulateComboOpcije()

        ' punjenje ComboBox-a
        PopulateCBODobavljacaZaIzbor("")
        PopulateCboDobavljaca()

        ' punjenje lookup-a (RepositoryItemLookupEdit)
        PopulateLookupDobavljaca()
        ' NullText is what the editor shows while its value is empty; it is set after the lookup
        ' has been populated.
        GLEDobav.Properties.NullText = LR(1960, -1)

        ' ***
        ' *****
        '
        '   nasumice punjenje GridCjenovnika (da se ubrza startup) 
        '   prvo po dobavljacu
        '
        '   a u CBODobavljaca_SelectedValueChanged() cemo napuniti sve sto treba
        ' *****
        ' ***
        PopulateGridCjenovnika()

    End Sub

End Class
