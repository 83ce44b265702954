' Stand-in for the DevExpress namespace DevExpress.XtraGauges.Core.Base: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraGauges.Core.Base

    Public Class PointF2D
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub

        Friend ReadOnly X, Y As Single
    End Class

    Public Class TextSpacing
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub

        Friend ReadOnly Left, Top, Right, Bottom As Integer
    End Class

End Namespace
