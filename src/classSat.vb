' Shows a running clock on a client form: a threading timer calls PokreniSat, which formats the
' current time as a long-time string and hands it through CallClient to the form's UI thread with
' Control.Invoke. TimerState holds the timer and its enabled flag, which the tick and the
' stop-on-dispose path both read and set. Nothing ticks until Sinhroniziraj has been called.
Imports System.Threading
Public Class classSat
    Dim ts As New TimerState
    Private _clientApp As Form
    Private gSekundi As Long = 1000
    Private _callClientSat As CallClientSat

    Public Sub New(clientApp As Form, IntervalOsvjezavanja As Long)

        ' The interval arrives in seconds, so 5 becomes a 5000 ms timer period.
        gSekundi = IntervalOsvjezavanja * 1000
        _clientApp = clientApp
        Select Case _clientApp.Name
            Case "xMainForm"
            Case "MasterHostesa"
        End Select
    End Sub
    Public Sub New(clientApp As Form)
        Me.New(clientApp, 1)
    End Sub
    Public Sub New()
        Me.New(MainForm, 1)
    End Sub
    Public Sub Sinhroniziraj()

        If Threading.Thread.CurrentThread.Name = Nothing Then Threading.Thread.CurrentThread.Name = ("Sat")
        ' The first tick comes after a fixed 1000 ms, and later ticks every gSekundi milliseconds.
        ts.tmr = New System.Threading.Timer(Sub() PokreniSat(), ts, 1000L, gSekundi)
        ts.enabled = True
    End Sub

    Private Sub PokreniSat()
        Try
            ' The timer is paused for the length of the tick so that a slow Invoke does not pile
            ' up further callbacks behind it.
            If ts.enabled Then
                ts.enabled = False
                ts.tmr.Change(-1, -1)
            End If

            Dim cas As String = FormatDateTime(Now(), DateFormat.LongTime)
            CallClient(Thread.CurrentThread.Name, cas)

        Catch ex As Exception

        Finally

            If ts.enabled = False Then
                ' Re-arming with a full gSekundi delay measures the period from the end of each
                ' tick, not on a fixed schedule.
                ts.tmr.Change(gSekundi, gSekundi)
                ts.enabled = True
            End If

        End Try
    End Sub
    Private Sub CallClient(ThreadName As String, Message As String, Optional Message2 As String = "")
        Try
            Select Case ThreadName
                Case "Sat"
                    ' Invoke blocks this timer thread until the form's UI thread has run the
                    ' delegate.
                    _clientApp.Invoke(_callClientSat, Message, Message2)
                Case Else

                    _clientApp.Invoke(_callClientSat, Message, Message2)
            End Select
        Catch ex As Exception
            ' A closed client form stops the clock; leaving enabled set keeps the Finally block in
            ' PokreniSat from restarting the timer. Any other failure is tried again on the next tick.
            If _clientApp.IsDisposed Then
                ts.tmr.Change(Timeout.Infinite, Timeout.Infinite)
                ts.enabled = True
            End If
        End Try
        Threading.Thread.Sleep(1)
    End Sub
    Public Class TimerState
        Public counter As Integer = 0
        Public tmr As System.Threading.Timer = Nothing
        Public enabled As Boolean = False
    End Class
    Private Delegate Sub CallClientSat(Message As String, Message2 As String)

End Class
