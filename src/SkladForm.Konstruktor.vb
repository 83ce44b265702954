Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Partial Public Class SkladForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim isLockedWindow As Boolean = False
    Dim isLoading As Boolean = True


    ''' <summary>
    ''' A fixed name under the user's Documents folder, so every instance of this form shares one
    ''' layout file per user.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_SkladForm_GV.xml"

    Dim myTip As String = ""
    Dim myTip2 As String = LR(1032, -1) + vbNewLine + LR(1033, -1)
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; on the finalizer path they
        ' may already be collected.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Dim _OldAktivno As Boolean = True
    Dim _ValidacijaPozvanaIzTemplate As Boolean = False
    Dim isSifrarnikPozvan As Boolean = False

End Class
