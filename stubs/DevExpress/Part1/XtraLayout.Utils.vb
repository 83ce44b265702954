' Stand-in for the DevExpress namespace DevExpress.XtraLayout.Utils: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraLayout.Utils

    Public Enum LayoutType
        [Horizontal]
    End Enum

    Public Enum LayoutVisibility
        [Always]
        [Never]
    End Enum

    Public Class Padding
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub

        Public ReadOnly Property Left As Integer
        Public ReadOnly Property Right As Integer
        Public ReadOnly Property Top As Integer
        Public ReadOnly Property Bottom As Integer
    End Class

End Namespace
