' Partial XtraForm class holding the form's fields, a constructor that builds its controls through
' InitializeComponent, and a Dispose that releases the components container before the base form.
Imports System.Drawing.Printing

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.SearchControlParts
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit

Imports System.Xml


Partial Public Class UgovoriODForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The path is fixed once per form instance by joining the user's Documents folder with a
    ''' constant XML file name.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_UgovoriODForm_GV.xml"

    Dim myTip As String = LR(574, -1)
    Dim MyTitle As String = LR(1842, -1)

    Dim decStariNeto As Decimal = 0
    Dim isSifrarnikPozvan As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on explicit disposal, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
