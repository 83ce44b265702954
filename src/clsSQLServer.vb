''' <summary>
''' Holds no disposable resources; Dispose only records that it has run.
''' </summary>
Public Class clsSQLServer
    Implements IDisposable

    Private myJobName As String
    Private mySQLJobPostoji As Boolean
    Private myLocalError As Long
    Private myLocalJobID As String
    Private myImeFajlaZaOnceTimeBackup As String
    Private myPosebanOpisJoba As String
    Private myBackupDevice As String
    Private myPutBazaSQLServera As String

    Friend Event ERRORR(lngError As Long)

    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        ' Set even on a repeated call, so later calls find the flag already true and do nothing.
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Finalization is skipped because Dispose has already run.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
