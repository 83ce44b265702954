Imports System.Windows.Forms

' A test whose screen is meant to show a message closes it itself (the pattern of StartTests.ZatvoriPoruke).
Public Module Poruke

    ''' <summary>Runs the call and closes each modal window (message box) it opens; gives how many were closed. One that
    ''' another thread shows (a background save's answer) is closed on that thread, where it runs: closed from this one it
    ''' stayed, and kept this thread's own from being closed.</summary>
    Public Function ZatvoriPoruke(ByVal poziv As Action) As Integer
        Dim zatvoreno As Integer = 0
        Dim drugih As New HashSet(Of Form)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If f.Modal AndAlso Not drugih.Contains(f) Then
                                           If f.InvokeRequired Then
                                               drugih.Add(f)
                                               f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                                           Else
                                               f.Close()
                                           End If
                                           zatvoreno += 1
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return zatvoreno
    End Function

End Module
