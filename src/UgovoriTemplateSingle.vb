' A DevExpress form that holds a record id, a new-record flag, a save callback, print settings,
' and loading and page-tracking flags, and that releases its designer component container when
' disposed.
Partial Public Class UgovoriTemplateSingle
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend myNew As Boolean = False
    Friend myID As Integer = -1
    Friend myCallBack As SaveIntDelegat = Nothing

    Friend myPrint As Boolean = False
    Friend myPrint_Tip As Int16 = 0
    Friend myPrint_Naziv As String = ""

    Dim isLoading As Boolean = True

    Dim myPageIndex As Integer = 0
    Dim bProcesiraoPrvog As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, and the check skips the call when the
        ' designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
