' Releases the form's designer components on disposal and declares private state for the form's
' other code: lock, new-record and loading flags, a row index, a thread, a header ID and
' classArtikal and classRMZag objects.
Imports LineWin
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports System.Threading
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UlazneFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal; when disposing is False, managed
        ' objects are left untouched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer



    Private isLockedWindow As Boolean
    Private isNew As Boolean, isLoading As Boolean
    Private myRowIndex As Integer


    Dim GodineThread As Threading.Thread
    Dim ZagID As Integer

    Private cArtikal As classArtikal

    Dim clZag As classRMZag
    Private myOldSifra As String


End Class
