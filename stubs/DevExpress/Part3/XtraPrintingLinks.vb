' Stand-in for the DevExpress namespace DevExpress.XtraPrintingLinks: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraPrintingLinks

    ''' <summary>Prints the text of a RichTextBox, a row per line.</summary>
    Public Class RichTextBoxLink
        Inherits DevExpress.XtraPrinting.LinkBase
        Public Property RichTextBox As RichTextBox
        Friend Overrides Function GetTable() As DevExpress.XtraPrinting.ComponentTable
            Dim t As New DevExpress.XtraPrinting.ComponentTable With {.Plain = True}
            If RichTextBox Is Nothing Then Return t
            For Each line In RichTextBox.Lines
                t.Rows.Add(New List(Of String) From {line})
            Next
            t.Widths.Add(100)
            t.Headers.Add("")
            Return t
        End Function
    End Class

End Namespace
