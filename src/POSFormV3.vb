' Declares part of a DevExpress XtraForm: a Dispose override that releases the designer's
' component container, the WithEvents fields for grid columns, ribbon buttons, editors and
' keypad-style buttons, and a few private fields that hold the form's state. Because the class is
' Partial, every other part of the class shares these fields.
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class POSFormV3
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, when disposing is True, and
        ' only if it was ever created; a form with no container-tracked components leaves it as
        ' Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not the container existed, so the form's own handle and
        ' child controls are still released after the container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class attach to these controls through
    ''' Handles clauses; reassigning a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents colRMS_POS_DOKTOR As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRMS_STATUS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRMS_DODATNIOPIS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents barbtnLyoness As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgKartice As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents barbtnKlubPotrosaca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents ceKolicina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblKolicina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKupac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpKomercijalist As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKomercijalist As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePopust As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopust As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlDigitron As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnEnter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bZarez As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bMinus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarKodWingman As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnKlubPotrosaca As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLyoness As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' As a Short, it reads as zero until some code assigns it.
    ''' </summary>
    Private trenutnoPravo As Short

    Private myArtikalStruktura As ArtikalStruktura
    ''' <summary>
    ''' Being a Boolean, this flag starts as False until it is set.
    ''' </summary>
    Private bUnosPoKataloskom As Boolean

    ''' <summary>
    ''' These two fields start at their type's default value and hold the current selection for the
    ''' whole life of the form instance.
    ''' </summary>
    Private myKupac As KupacPrimalacStrukturaPOS
    Private myKontakt As KontaktStruktura

End Class
