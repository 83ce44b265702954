''' <summary>
''' What the fiscal printer drivers that take text command files (classConfig, classNSCtxt,
''' classERPTXT) share: the amount format and the way a command file reaches the printer.
''' </summary>
Public MustInherit Class classFiskalniTXT
    Implements IDisposable

    ''' <summary>
    ''' An unsigned amount with a dot and the given number of decimals, whatever the Windows locale:
    ''' 11.7 with 2 gives "11.70".
    ''' </summary>
    Protected Function Broj(ByVal Iznos As Object, ByVal Decimala As Integer) As String
        Return Math.Abs(FMDec(CDec(NullToNula(Iznos)), Decimala)).ToString("F" & Decimala, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Writes the lines to TEMP and copies the file into OutFolder, replacing a file of that name
    ''' still waiting there, so the printer never reads a half-written file. OutFolder must end with
    ''' a separator. strErr is set when TEMP cannot be written; errors from the copy propagate.
    ''' </summary>
    Protected Sub PosaljiPrinteru(ByVal OutFolder As String, ByVal ImeFajla As String, ByVal linije As List(Of String), ByRef strErr As String)
        Dim nazivFajla As String = IO.Path.GetTempPath & ImeFajla
        If IO.File.Exists(nazivFajla) Then IO.File.Delete(nazivFajla)
        Try
            ' Encoding.Default writes in the machine's ANSI code page, as for the F-Link files.
            IO.File.WriteAllLines(nazivFajla, linije, System.Text.Encoding.Default)
        Catch ex As Exception
            strErr = "Imate problem sa pisanjem u TEMP Folder na vašem računaru. Pitajte sistem administratora da vam omogući pisanje u TEMP folder na računaru." & vbCrLf & "Dalje štampanje računa iz programa nije moguće po odabranom sistemu."
            Exit Sub
        End Try
        IO.File.Copy(nazivFajla, OutFolder & ImeFajla, True)
        IO.File.Delete(nazivFajla)
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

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

End Class
