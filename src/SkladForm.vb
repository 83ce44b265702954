' Declares, for the designer-generated partial class SkladForm that derives from DevExpress
' XtraForm, the form's DevExpress labels, text and lookup editors, a check box, a button, a grid
' column with an image combo editor and an image collection, followed by private state fields.
' Because the class is Partial, these declarations merge with every other part of SkladForm at
' compile time, so all of them can use these fields.
Imports System.Globalization, System.Text, System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Office.Utils
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SkladForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of the class attach to these controls' events with
    ''' Handles clauses, and assigning a new instance to a field moves those handlers to the new
    ''' control.
    ''' </summary>
    Friend WithEvents lblProizvUToku As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProizvUToku As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKontaProizvodnje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPDVAvansi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPDVAvansi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPDVInterni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPDVInterni As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPDVDAPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPDVGotPDV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPDVNegotPDV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPDVNEPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPDVGotNEPDV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPDVNegotNEPDV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPDVGotovinski As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPDVNegotovinski As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNazivSkladista As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNazivSkladista As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIDSkladista As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpGrad As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lbnPromoPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPromoPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPromoPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnPartnerZaBodove As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPromoKonto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblPromoKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProizvodi2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUkalkPorezProizvodi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKaloP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceSmjenaNaNivouProdavnice As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colSUR_VRSTAPRAVA2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that grid columns can use for in-place editing; an
    ''' ImageComboBox item can take its images from an ImageCollection such as imgCol.
    ''' </summary>
    Friend WithEvents RepItemImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents imgCol As DevExpress.Utils.ImageCollection
    Friend WithEvents txtObracunNabavkeP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObracunNabavke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObracunNabavkeR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAkcijskiKuponi As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The state fields below start at their defaults when the form is constructed: False for the
    ''' Booleans, 0 for the numbers and Nothing for the object references.
    ''' </summary>
    Private isNew As Boolean
    Private myRowIndex As Integer
    Private dvPrava As DataView
    ''' <summary>
    ''' Dim at class level is Private in Visual Basic, so these four fields are as hidden as the
    ''' ones declared Private.
    ''' </summary>
    Dim myID As Short
    Dim cSklad As classSklad
    Dim cKonto As classKonta
    Dim cP As classPartneri
    Private bSlikaHeaderPromjenjena As Boolean
    Private bSlikaFooterPromjenjena As Boolean
    Private _vrstaSkladista As Short
    Private trenutniPosiljalac As String
    Private trenutniTXT As TextEdit
    ''' <summary>
    ''' Windows Forms controls may only be touched on the thread that created them, so code running
    ''' on these threads must marshal any control access back through Invoke or BeginInvoke.
    ''' </summary>
    Private RefreshHeaderThread As Thread
    Private RefreshFooterThread As Thread
    Private trenutniDelegatPartnera As String
End Class
