Imports System.Data
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije

''' <summary>
''' Holds one currency-exchange deposit row. It stores the row's own ID, the EXZ_ID of its header, a
''' currency and an amount.
''' </summary>
Public Class classExOfficePolog
    Implements IDisposable

#Region "Constructori"

    'get kad postoje clanskve varijable
    Private disposedValue As Boolean ' To detect redundant calls


    ''' <summary>
    ''' Guid fields start as Guid.Empty, and the Decimal field starts at 0, until they are set.
    ''' </summary>
    Private _EXP_ID As Guid
    Private _EXZ_ID As Guid
    Private _EXP_VALUTA As String
    Private _EXP_IZNOS As Decimal

    ' IDisposable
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


#Region "Property"

    Public Property P01EXP_ID() As Guid
        Get
            Return Me._EXP_ID
        End Get
        Set(ByVal Value As Guid)
            Me._EXP_ID = Value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same key name and type as P01EXZ_ID in classExOfficeZag.
    ''' </summary>
    Public Property P02EXZ_ID() As Guid
        Get
            Return Me._EXZ_ID
        End Get
        Set(ByVal Value As Guid)
            Me._EXZ_ID = Value
        End Set
    End Property
    Public Property P03EXP_VALUTA() As String
        Get
            Return Me._EXP_VALUTA
        End Get
        Set(ByVal Value As String)
            Me._EXP_VALUTA = Value
        End Set
    End Property
    ''' <summary>
    ''' Decimal keeps the amount exact in base ten, so currency values do not pick up binary
    ''' rounding.
    ''' </summary>
    Public Property P04EXP_IZNOS() As Decimal
        Get
            Return Me._EXP_IZNOS
        End Get
        Set(ByVal Value As Decimal)
            Me._EXP_IZNOS = Value
        End Set
    End Property
#End Region

    'kad se radi samo o objektu
    Friend Shared Function PopulateGridPolog(ByVal zagID As Guid) As DataSet

        Dim ds As New DataSet("ExOfficePolog")
        Return ds
    End Function

    Public Sub New() 'moze i bez ovog reda

    End Sub

    Public Sub New(ByVal ID As Guid)

    End Sub

    Friend Function LoadPolog(ByVal pologID As Guid) As DataTable

        Dim dtP As New DataTable("Polog")

        Return dtP

    End Function

    Friend Function SnimiPolog(ByVal isNew As Boolean, ByRef strMsg As String) As Guid

    End Function

    Friend Shared Sub Brisi(ByVal pologID As Guid, ByRef strMsg As String)

    End Sub


End Class
