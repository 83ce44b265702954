' Stand-in for the DevExpress namespace DevExpress.Images: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Images

    ' The maker's built-in image gallery, which is not to be had here: it finds no image.
    Public Class ImageResourceCache
        Public Shared ReadOnly Property [Default] As New ImageResourceCache

        Public Function GetImage(name As String) As Image
            Return Nothing
        End Function
    End Class

End Namespace
