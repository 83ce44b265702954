' Declares the designer-managed part of a DevExpress XtraForm: it disposes the form's component
' container and holds private per-instance state, meaning flags, a row index, a string and an
' integer ID.
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PolitikeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped when disposing is False (finalizer path) or when no designer components exist,
        ' which leaves components as Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields start as False, 0 and Nothing until code assigns them.
    ''' </summary>
    Private isLockedWindow As Boolean
    Private isNew As Boolean
    Private isLoading As Boolean
    Private myRowIndex As Integer
    Private putDoXML As String
    Dim MyID As Integer

End Class
