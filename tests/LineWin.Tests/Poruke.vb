Imports System.Windows.Forms

' A test whose screen is meant to show a message closes it itself (the pattern of StartTests.ZatvoriPoruke).
Public Module Poruke

    ''' <summary>Runs the call and closes each modal window (message box) it opens; gives how many were closed.</summary>
    Public Function ZatvoriPoruke(ByVal poziv As Action) As Integer
        Dim zatvoreno As Integer = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then
                                           f.Close()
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
