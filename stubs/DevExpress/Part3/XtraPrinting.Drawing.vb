' Stand-in for the DevExpress namespace DevExpress.XtraPrinting.Drawing: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraPrinting.Drawing

    ''' <summary>An image given as a kind ("img") and its data as a base64 string.</summary>
    Public Class ImageSource
        Friend ReadOnly Image As Image
        Public Sub New(kind As String, data As String)
            Try
                Image = Image.FromStream(New System.IO.MemoryStream(Convert.FromBase64String(data)))
            Catch ex As Exception
                Image = Nothing
            End Try
        End Sub
    End Class

End Namespace
