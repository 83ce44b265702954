' Sets up the point-of-sale form: the constructor applies per-user and culture settings, and the
' Load handler runs the setup calls before adding the first item. Closing the form clears the
' shared reference to it held in modMain.
Imports System.Drawing.Printing
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class POSFormV3
    Inherits DevExpress.XtraEditors.XtraForm

    Private bNefiskalniRezim As Boolean = False

    'Print modul
    Private bPrintMod As Boolean = False

    Private trenutnoSistemskoPravoUPScale As Int16 = -1 'init vrednost razlicita od -1 i 0,1,2

    ''' <summary>
    ''' Starts at 1, and the discount below at 0, which are the neutral values for a multiplier and
    ''' a discount.
    ''' </summary>
    Private myBarKodMultiplikator As Integer = 1
    Private myBarKodPopust As Decimal = 0
    Private myParticipacija As Decimal = 0
    ''' <summary>
    ''' Holds the name of the control that last had focus, and starts at txtSifra.
    ''' </summary>
    Private zadnjaKontrolaFocus As String = "txtSifra"
    Private lyonessCardIDpolje As String = ""

    Private zadnjaAkcijaPreracunPopusta As Int16 = 0 'ako je 1 onda se vrsi onda se vrsi na stavke 
    Private bPrviUnosSaCalc As Boolean = True 'Radi se poziv funkcije PRORACUN SA TRENUTNO IZABRANIM POPUSTOM svaki put kad se ukuca prva cifra

    Public Sub New()

        InitializeComponent()

        bUnosPoKataloskom = modMain.GetUser.UnosPoKataloskom
        ' The key shows the current culture's currency decimal separator, so it enters the
        ' separator that locale expects, such as a comma.
        bZarez.Text = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator
        BarKodWingman.Location = New Point(276, 400)


    End Sub


    Private Sub POSFormV3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Resursi()
        PodesiRibonDugmad()
        BindOsnovniGrid()

        ' Runs after the grid is bound, so the first item row goes into a bound grid.
        DodajStavku()
        lbnSifra.Text = ""

    End Sub

    Private Sub POSFormV3_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Clears the shared reference so that modMain no longer points at a closed form.
        modMain.fPOSKasaV3 = Nothing
    End Sub

    Private Sub POSFormV3_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub


    Private Sub POSFormV3_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked

        modMain.HelpPoziv(CStr(1301))
        ' Cancelling the event stops the default help-cursor mode once the help topic has been
        ' opened.
        e.Cancel = True

    End Sub

    Private Sub POSFormV3_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub
End Class
