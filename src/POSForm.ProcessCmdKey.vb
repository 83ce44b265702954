' Holds a write-only callback set from outside, and keeps Ctrl+Tab and Ctrl+F4 away from the base
' form's command-key handling.
Partial Public Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public WriteOnly Property SetBFUbaciCallback As SetBFUbaciDelegat
        Set(value As SetBFUbaciDelegat)
            _SetBFCallback = value
        End Set
    End Property

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        Dim rezultat As Boolean
        If keyData = (Keys.Control Or Keys.Tab) OrElse keyData = (Keys.Control Or Keys.F4) Then
            ' Returning False without calling the base reports these keys as not handled here.
            rezultat = False
        Else
            rezultat = MyBase.ProcessCmdKey(msg, keyData)
        End If
        Return rezultat
    End Function

End Class
