' Stand-in for the DevExpress namespace DevExpress.XtraNavBar.ViewInfo: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraNavBar.ViewInfo

    Public Class StandardSkinNavigationPaneViewInfoRegistrator
        Public Sub New(skinName As String)
            Me.SkinName = skinName
        End Sub

        Friend ReadOnly SkinName As String
    End Class

End Namespace
