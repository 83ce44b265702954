Partial Public Class classCjenovnik

    ''' <summary>The form's callback that gets the loaded price list and the service's message.</summary>
    Private Delegate Sub CallClientFinal(ByVal myDT As DataTable, ByVal sMsg As String)

End Class
