' Declares part of a DevExpress XtraForm with two mirrored editing panels, a machine grid with
' four columns, and a set of numbered calculator editors with their labels. Each panel pairs a
' name text box with a normative calculator editor and its own save and cancel buttons. The
' constructor must run InitializeComponent before any control field is used. The private fields
' below hold per-form state: a loading flag, a file path, the title, new/edit and read-only flags,
' a row index, the call kind and a callback.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BuildNormeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is disposed only on the explicit disposal path and only if it
        ' was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. The labels are numbered 3 to 7 but
    ''' the calculator editors 3 to 8, so ceNS8 has no matching label field.
    ''' </summary>
    Friend WithEvents lblNS7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNS6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNS5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNS4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNS3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNS8 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceNS7 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceNS6 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceNS5 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceNS4 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceNS3 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PNLMat As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lbnMat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNormativ As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnCancelMat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveMat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNormativ As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PNLMas As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lbnMas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNormativMas As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnCancelMas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveMas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNormativMas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnModifyMas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNewMas As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' GCMas is the grid control that shows the GVMas view; the four col_ fields below are that
    ''' view's columns.
    ''' </summary>
    Friend WithEvents GCMas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVMas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_MasinaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_NazivMas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_JMMas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_NormativMas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

    ''' <summary>
    ''' Starts True as soon as the form is constructed.
    ''' </summary>
    Dim IsLoading As Boolean = True
    ''' <summary>
    ''' Built once per instance by joining the My Documents folder, a backslash and a fixed file
    ''' name.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_BuildNormeForm_GV.xml"
    ''' <summary>
    ''' Looked up once through modPomocneFunkcije.LR when the instance is created, not on each
    ''' display.
    ''' </summary>
    Private MyTitle As String = modPomocneFunkcije.LR(1917, -1)
    Private IsNew As Boolean = False
    Private MyRowIndex As Integer = 0
    Private MyReadOnly As Boolean = False

    ''' <summary>
    ''' Defaults to BezOznake. Being Friend, it can be set by code in the same assembly before the
    ''' form is shown.
    ''' </summary>
    Friend VrstaPoziva As modConstants.VrstaPozivaEnum = modConstants.VrstaPozivaEnum.BezOznake
    ''' <summary>
    ''' Stays Nothing until a SetNormeDelegat is assigned.
    ''' </summary>
    Private _SetNormeCallBack As SetNormeDelegat

    ''' <summary>
    ''' InitializeComponent has to run first so that every WithEvents control exists before it is
    ''' touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
