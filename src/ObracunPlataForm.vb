' Declares a DevExpress XtraForm marked as designer-generated, with its grid columns, labels and
' check box as WithEvents fields and the private state its methods share: flags, row indices, IDs,
' data tables and helper objects.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Imports System.Windows.Forms
Imports System.Data.DataSet

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ObracunPlataForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control to one moves its Handles-clause
    ''' handlers to that new instance.
    ''' </summary>
    Friend WithEvents lblDobitTuristickeSume As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colP_OBRJED_Vrati As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblNoviObracun As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colNETO_DODACI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_GRADIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkBezObustava As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, and these Booleans start as False.
    ''' </summary>
    Dim isLockedWindow As Boolean
    Dim isNew As Boolean
    Dim isLoading As Boolean
    ''' <summary>
    ''' Both indices start at 0, which is also a valid row index.
    ''' </summary>
    Private myZagRowIndex As Integer, myStaRowIndex As Integer
    Private putDoXML As String
    Private dvManager As DataViewManager
    Private dtSta As DataTable
    Private myPRIKAZ As Int16
    Private zagID As Integer, staID As Integer
    ''' <summary>
    ''' This holds Color.Empty until it is assigned.
    ''' </summary>
    Private _DefBGColor As System.Drawing.Color
    ''' <summary>
    ''' These object fields stay Nothing until they are assigned.
    ''' </summary>
    Dim clZag As classPlateZAG
    Dim clSta As classPlateSTA
    Private selektiranO As GridCheckMarkSelection
    Private bPodesioSelektiranO As Boolean
    Private cKonto As classKonta
    Private myDTPosto As DataTable
    Dim myMjestoIsplate As String
    Dim trenutniTXT As TextEdit
    Dim isSifrarnikPozvan As Boolean
    Dim _saBrisanjem As Boolean

End Class
