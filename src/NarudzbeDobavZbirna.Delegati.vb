Partial Public Class NarudzbeDobavZbirna

    ''' <summary>Loads an article's purchases and ordered quantities off the form's thread.</summary>
    Public Delegate Sub ExecuteDelegat(ByVal nasID As Integer, ByVal zaSifru As String, ByVal OriginalBroj As String)

    ''' <summary>Brings a grid load back onto the form's thread.</summary>
    Public Delegate Sub PovratniDelegatGrida(ByVal nasID As Integer)

End Class
