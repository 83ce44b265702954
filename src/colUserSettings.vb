Imports System.ServiceModel

''' <summary>
''' The saved settings of the logged-in user (window size, position, splitters, ...), one
''' classUserSettings per key "UserID|form name|setting name"; classUserSettings.UserSettings_Col_iz_DT
''' fills it at login. Save writes a setting through the CloudKorisnici service and keeps the
''' collection in step; RemoveAll deletes every saved setting of a user.
''' </summary>
Public Class colUserSettings
    Implements IEnumerable
    Implements IDisposable

    Private disposedValue As Boolean = False        ' To detect redundant calls

    Private myCol As Collection

    ''' <summary>
    ''' A missing key throws ArgumentException; the forms read their settings inside Try blocks.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Key As String) As classUserSettings
        Get
            Return DirectCast(myCol.Item(Key), classUserSettings)
        End Get
    End Property

    ReadOnly Property Count() As Integer
        Get
            Return myCol.Count
        End Get
    End Property
    Sub New()
        myCol = New Collection()
    End Sub
    Friend Sub Add(ByVal Value As classUserSettings, ByVal Key As String)
        ' Duplicate keys are skipped, keeping the first record.
        If Not myCol.Contains(Key) Then
            myCol.Add(Value, Key)
        End If
    End Sub
    Friend Function Contains(ByVal Key As String) As Boolean
        Try
            If myCol.Contains(Key) Then
                Return True
            End If
            Return False
        Catch excp As Exception
            Return False
        End Try
    End Function
    Friend Sub Remove(ByRef Key As String)
        myCol.Remove(Key)
    End Sub

    ''' <summary>
    ''' Stores the setting under Key (replacing one already there) and sends it to the service:
    ''' as new when the key was not in the collection, as a change otherwise. A failed call is
    ''' reported through GlobalServiceMessage; the collection keeps the new value.
    ''' </summary>
    Friend Sub Save(ByVal Value As classUserSettings, ByVal Key As String)
        Dim isNew As Boolean = Not myCol.Contains(Key)
        If Not isNew Then
            myCol.Remove(Key)
        End If
        myCol.Add(Value, Key)

        Dim cl As New lorneTra.Cloud.Korisnici.CloudKorisniciClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(GetManagementURI("CloudKorisnici"))
        Try
            cl.SaveUserSetting(isNew, Value.UserID, Value.Forma, Value.SettingName, Value.Value1, Value.Value2)
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            GlobalServiceMessage("colUserSettings-Save", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every saved setting of the user on the service and drops that user's entries from
    ''' the collection; other users' entries stay.
    ''' </summary>
    Friend Sub RemoveAll(ByVal UserID As String)
        Dim cl As New lorneTra.Cloud.Korisnici.CloudKorisniciClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(GetManagementURI("CloudKorisnici"))
        Try
            cl.RemoveAllUserSettings(UserID, False)
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            GlobalServiceMessage("colUserSettings-RemoveAll", ex.ToString)
            Exit Sub
        End Try
        RemoveAllLocal(UserID)
    End Sub

    Private Sub RemoveAllLocal(ByVal UserID As String)
        Dim kljucevi As New List(Of String)
        For Each s As classUserSettings In myCol
            If s.UserID = UserID Then kljucevi.Add(s.UserID & "|" & s.Forma & "|" & s.SettingName)
        Next
        For Each k As String In kljucevi
            If myCol.Contains(k) Then myCol.Remove(k)
        Next
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return myCol.GetEnumerator
    End Function

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                myCol.Clear()
                myCol = Nothing
            End If
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
