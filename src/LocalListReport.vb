Public Class LocalListReport
    Sub New(ByVal Title As String, ByVal xL1 As String, ByVal xL2 As String, ByVal xL3 As String, ByVal xL4 As String, ByVal xL5 As String, ByVal DT As DataTable)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        lblTitle.Text = Title
        L1.Text = xL1
        L2.Text = xL2
        L3.Text = xL3
        L4.Text = xL4
        L5.Text = xL5
        ' The name must match the report's DataMember and the F1 to F5 bindings. This also renames
        ' the caller's own table.
        DT.TableName = "LocalListDT"
        Izvjestaji1.Tables.Clear() 'oprez ovo brise sva table
        Izvjestaji1.Tables.Add(DT.Copy)
        Me.FixedResursi()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If
    End Sub
End Class
