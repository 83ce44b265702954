' Declares the per-instance state of a designer-generated DevExpress form, as one part of a
' partial class: two editor controls wired for events, data tables and a data view, Boolean flags,
' grid row indexes, helper objects and thread references. No methods appear here.
Imports System.Threading.Thread
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReversiForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Standard designer container for the form's non-visual components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents MRUPodVD As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents btnPrintTransportniNalog As DevExpress.XtraBars.BarButtonItem

    Private NaslovForme As String
    ''' <summary>
    ''' This helper reference and the two Thread fields below start as Nothing until assigned.
    ''' </summary>
    Private clAsync As classRMRevSnimiZagAsync
    Private SnimiZagThread As System.Threading.Thread
    Private SnimiStaThread As System.Threading.Thread

    '========================================================================
    ' varijable koje se sljede iz pozivajuce forme prema klasi 
    '========================================================================
    Friend _vrstaSkladista As VrsteSkladista
    ''' <summary>
    ''' Both flags default to False when the form instance is created.
    ''' </summary>
    Private isNew As Boolean
    Private isLoading As Boolean
    Private dtZag As DataTable
    Private dtSta As DataTable
    Private myPRIKAZ As Int16


    '========================================================================
    ' moje varijable 
    '========================================================================
    Private dtTLV As DataTable
    Private dvTLV As DataView
    Private myOLDSifra As String
    Private _Konto As Int16
    Private trenutnoPravo As Int16
    Private zagId As Integer
    Private staId As Integer
    Private myFazRowIndex As Integer 'red u faz gridu koji odgovara default rjesenju
    Private myFasRowIndex As Integer     'red u fas gridu koji odgovara default rjesenju
    Private _DefBGColor As Drawing.Color
    Private myOldVrijednost As Decimal
    Private clZag As classRMRevZag
    Private clSta As classRMRevSta
    Private myArtikalStruktura As ArtikalStruktura

    ' kreira se dataTable kao rjesenje problema. Internio se tuku H, S K, a prikazuje se godina kol.
    Private xDTGodine As New DataTable("Godine")
    Private GodineThread As Threading.Thread

    Private bDodaoGodineKol As Boolean

    Private cPartner As classPartneri

    Private trenutnaNapomena As Int16
    Private populateThread As Threading.Thread
    ''' <summary>
    ''' These four strings start as Nothing, so comparisons against them must allow for an unset
    ''' value.
    ''' </summary>
    Private oldKupac As String
    Private oldPrimalac As String
    Private trenutnidelegatPartner As String
    Private oldServis As String

End Class
