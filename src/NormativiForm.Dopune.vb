' Members of NormativiForm that its other pieces use but none declares.

Partial Public Class NormativiForm

    ''' <summary>Type of the form's grid-view managers (_NOZViewManager, _NOSViewManager); nothing calls a member of it.</summary>
    Private Class classMySettings
    End Class

End Class
