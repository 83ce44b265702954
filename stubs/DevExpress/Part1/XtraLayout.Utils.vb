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

        Friend ReadOnly Left As Integer
        Friend ReadOnly Right As Integer
        Friend ReadOnly Top As Integer
        Friend ReadOnly Bottom As Integer
    End Class

End Namespace
