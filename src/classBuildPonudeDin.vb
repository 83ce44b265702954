''' <summary>
''' Builds DataSets for a bid, an item or a norm. Every DS_ method returns a new DataSet on each
''' call, never Nothing.
''' </summary>
Public Class classBuildPonudeDin
    Implements IDisposable

#Region "IDispose"
    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    Public Sub New()
    End Sub

    ''' <summary>
    ''' BezKoop defaults to False.
    ''' </summary>
    Friend Function DS_Ponuda(ByVal PonudaID As Integer, Optional BezKoop As Boolean = False) As DataSet
        Return New DataSet
    End Function

    Friend Function DS_Stavka(ByVal StavkaID As Integer, Optional ByVal Kol As Decimal = 0) As DataSet
        Return New DataSet
    End Function

    ''' <summary>
    ''' Kol defaults to 1 here but to 0 in DS_Stavka.
    ''' </summary>
    Friend Function DS_Norma(ByVal NormaID As String, Optional ByVal Kol As Decimal = 1) As DataSet
        Return New DataSet
    End Function

End Class
