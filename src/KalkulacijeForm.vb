' Declares part of a DevExpress XtraForm: editor controls, layout items and a menu item are held
' in WithEvents fields, and plain fields hold per-form state such as Thread references,
' DataTables, row indexes and remembered values. Because the class is Partial and marked
' DesignerGenerated, its members merge with the other declarations of the same class into one
' type, so all of them share these fields. No field here is given an initial value, so each starts
' at its type's default until other code assigns it.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.BaseListBoxControl
Imports DevExpress.XtraBars
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraWaitForm
Imports System.ComponentModel
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.BandedGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents makes each control reachable from the whole assembly and lets Handles
    ''' clauses bind its events; assigning a new control to the field moves those bindings from the
    ''' old instance to the new one.
    ''' </summary>
    Friend WithEvents NCKalk As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MarzaStavka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MarzaKalk As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VPCStavka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VPCKalk As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Each LayoutControlItem places one control inside the DevExpress layout control, so showing,
    ''' hiding or resizing the item changes where its editor appears.
    ''' </summary>
    Friend WithEvents layNCStavka As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layNCKalk As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layMarzaStavka As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layMarzaKalk As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layVPCStavka As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layVPCKalk As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PorezStavka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PorezKalk As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MPCStavka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MPCKalk As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPreracunRokovaA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents layPorezStavka As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layPorezKalk As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layMPCStavka As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layMPCKalk As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layBtnRokovi As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' EmptySpaceItem entries hold no control and only fill gaps in the layout.
    ''' </summary>
    Friend WithEvents EmptySpaceKurs As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceRacunica As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceRok As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' LayoutControlGroup entries group several layout items so they can be arranged, captioned or
    ''' hidden together.
    ''' </summary>
    Friend WithEvents GrupaNaimenovanje As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceNaimenovanje As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceCT As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceSifra As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents GrupaRokTrajanja As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GrupaPopustRacun As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GrupaPorez As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GrupaZavisni As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GrupaMarza As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lbnKursValutaA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents layKursValutaLbn As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A CalcEdit is a DevExpress text editor with a drop-down calculator and a numeric value,
    ''' unlike the plain TextEdit fields.
    ''' </summary>
    Friend WithEvents NetoFCStavka As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents FCStavka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUneseniBarkod As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlUneseniBarkod As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A SplitterItem lets the user resize the layout items on either side of it at run time.
    ''' </summary>
    Friend WithEvents SplitterItem1 As DevExpress.XtraLayout.SplitterItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' This is a standard WinForms menu item rather than a DevExpress control, but WithEvents still
    ''' lets Handles clauses bind its Click event.
    ''' </summary>
    Friend WithEvents cm_Rokovi As ToolStripMenuItem

    Private NaslovForme As String
    Private bUnosPoKataloskom As Boolean
    ''' <summary>
    ''' Class-level Dim declarations in a class are Private, just like the explicit Private fields.
    ''' </summary>
    Dim clAsync As classRMAsync
#Region "Var"

    ''' <summary>
    ''' Every Thread field starts as Nothing, so code must check it before calling Join, IsAlive or
    ''' similar members.
    ''' </summary>
    Dim SnimiZagThread As Thread
    Dim SnimiStaThread As Thread
    Dim stanjeArtiklaThread As Thread
    Dim artikalInfoThread As Thread
    Dim zavisniThread As Thread

    Dim vrstaDokumenta As VrsteDokumenata
    Dim VrstaSkladista As VrsteSkladista
    Private isNew As Boolean
    ''' <summary>
    ''' Integer index fields start at 0, which is also a valid row index, so an unset value cannot
    ''' be told apart from the first row.
    ''' </summary>
    Dim myFazRowIndex As Integer
    Dim myFasRowIndex As Integer
    Dim dvTLV As DataView
    Dim zagid As Integer
    Dim staid As Integer
    ''' <summary>
    ''' Color is a structure, so this field starts as Color.Empty rather than Nothing.
    ''' </summary>
    Dim _DefBGColor As Color
    Dim clZag As classRMZag
    Dim clSta As classRMSta
    Dim cKonto As classKonta
    Dim cPartner As classPartneri
    Dim cCarinskaTar As classCarinskeTarife
    Dim myArtikalStruktura As ArtikalStruktura
    Dim dtNP As DataTable
    Dim stavkeTenderaThread As Thread
#End Region
#Region "Serijski Br."
    Dim serBrDT As DataTable
    Dim zavTrDT As DataTable
    Dim jedinicniZavDT As DataTable
    Dim GodineThread As Thread
#End Region
#Region "Abstract Properties"
    Dim MyDTMP As DataTable
#End Region
    Private originalBackColor As Drawing.Color
    ''' <summary>
    ''' A GridHitInfo records which grid element lies under a given point of a GridView.
    ''' </summary>
    Private dragHitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo


#Region "Kolicina"
#End Region
#Region "Popusti"
    ''' <summary>
    ''' Both Decimal fields start at 0D.
    ''' </summary>
    Dim oldValuePopustPos As Decimal
    Dim oldValuePopust As Decimal

#End Region
#Region "PrijemniList"
    Dim dodajRowIndex As Integer
    Dim vratiRowIndex As Integer
#End Region
    Dim populateThread As Thread
End Class
