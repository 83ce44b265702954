Public Class NotePadReport
    Public Sub New(ByVal Title As String, ByVal Tekst As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.txtTitle.Text = Title
        Me.txtTekst.Text = Tekst
        FixedResursi()
    End Sub
    Private Sub FixedResursi()
        Me.txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            ' Now() prints in the current culture's format.
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
