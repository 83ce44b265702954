' Stand-in for the DevExpress namespace DevExpress.Utils.Text: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Utils.Text

    Public NotInheritable Class TextUtils
        Public Shared Function GetStringSize(g As Graphics, text As String, font As Font) As Size
            Return Size.Ceiling(g.MeasureString(text, font))
        End Function
    End Class

End Namespace
