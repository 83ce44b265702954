' Members of classRMAsync that its callers use but it does not declare: header loads of one
' screen each, through PopulateGridZaglavlja with that screen's kind.

Partial Public Class classRMAsync

    ''' <summary>The customer-order headers (RMNarudzbeKupacaForm), kind 8.</summary>
    Friend Sub PopulateGridZagRMAsync(ZaSkladiste As String, VD As Int16, iVrsta As Int16, Godina As Int16, Mjesec As Int16)
        PopulateGridZaglavlja(8, ZaSkladiste, VD, iVrsta, Godina, Mjesec)
    End Sub

    ''' <summary>The work-order headers (RadniNalogForm), kind 3.</summary>
    Friend Sub PopulateGridZagRNKlasa(ZaSkladiste As String, VD As Int16, iVrsta As Int16, Godina As Int16, Mjesec As Int16)
        PopulateGridZaglavlja(3, ZaSkladiste, VD, iVrsta, Godina, Mjesec)
    End Sub

    ''' <summary>The helper-document headers of a year (PomocniDokumentiForm), realized ones too: handed to the screen and returned.</summary>
    Friend Function PopulateGridZagPomocniDokumenti(Godina As Int16) As DataTable
        Dim myDT As DataTable = classRMZag.PopulateGridZagPomocniDokumenti(0, Godina)
        ' A screen closed while loading has no handle left to invoke on.
        Try
            _clientApp.Invoke(_callClient, New Object() {myDT, String.Empty})
            Threading.Thread.Sleep(1)
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException
        End Try
        Return myDT
    End Function

End Class
