' Sets up the company settings form. The constructor hides layout items for features whose build
' constants are zero. The Load handler fills every lookup and combo, then loads the stored field
' values. isLoading stays True through the whole load and is cleared only at the end. The help
' button opens a numbered help topic.
Imports System.Environment
Imports DevExpress.LookAndFeel.UserLookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Svg

Imports System.Globalization 'CultureInfo
Imports System.Threading.Thread
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraRichEdit.Import.Html
Imports System.Drawing.Drawing2D
Imports System.Runtime.CompilerServices
Imports System.Drawing.Imaging
Imports DevExpress.Data.Browsing
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class MojaFirmaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private myTip As String = modPomocneFunkcije.LR(635, -1)
    ''' <summary>
    ''' Each label starts with its numeric code, 0 through 4, which matches its position in the
    ''' array.
    ''' </summary>
    Private nizPracenjeFEFO As String() = {
        "0.Ne prate se rokovi",
        "1.Rokovi po metodi1 - Parc. FEFO",
        "2.Rokovi po metodi2 - Fefo",
        "3.Rokovi po metodi3 - Šifra",
        "4.Rokovi po metodi4 - PomEvid."
    }

    Private vrsteCijene As String() = {LR(1323, -1), LR(1324, -1), LR(2704, -1)}
    Private imgExtenzije As String() = {".jpg", ".png"}

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If modConstants.GL_BUILD = 0 Then
            ' When the constant is 0, the item is removed from the layout rather than only
            ' disabled.
            LayoutControl1.HideItem(LayoutBuild)
        End If
        If modConstants.GL_REAL = 0 Then
            LayoutControl1.HideItem(LayoutNekretnine)
        End If

    End Sub

    Private Sub MojaFirmaForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        modMain.HelpPoziv(1002)
        ' Cancelling stops Windows Forms from switching into its question-mark help cursor mode.
        e.Cancel = True
    End Sub


    Private Sub MojaFirmaForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        isLoading = True

        'Resourcing
        Resursi()

        ' These lists are filled only when GL_REAL is above zero; when it is 0 the constructor has
        ' already hidden LayoutNekretnine.
        If GL_REAL > 0 Then
            'Potrebno za Real
            PopulateLookUpRealUsluge()

            PopulateComboVrstaCijene()
        End If

        PopulateLookUpGrad()

        PopulateKontaDobavljaca()
        PopulateKontaKupaca()

        PopulateKontoPrelazniKupca()
        PopulateKontoPrelazniDobavljac()
        PopulateKontaPDVa()

        PopulateComboImgExtenzija()
        PopulateLookUpVrstaFirme()
        PopulateLookUpValuta()
        PopulateFEFOMetoda()

        'Popuni sva postavljena polja
        LoadFields()

        SetHourGlass(False)

        ' For this single company GUID the company name field is locked.
        If gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then
            txtNazivFirme.Enabled = False
        End If

        isLoading = False

    End Sub


End Class
