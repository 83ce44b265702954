' Designer-side part of a DevExpress form that releases its component container on disposal and
' declares fields for a row index, a color blend and two thread references.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports System.Xml.XPath
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GKDnevniForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, because the finalizer path must not
        ' touch other managed objects.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs last, on both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private myRowIndex As Integer
    Dim colorBlend As System.Drawing.Drawing2D.ColorBlend
    Dim GodineThread As Thread
    Dim SnimiGKDnevniThread As Threading.Thread

End Class
