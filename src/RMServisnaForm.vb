''' <summary>
''' Rezultat servisne obrade robnog dokumenta koju pokrece classRMZag: PorukaKraja prima tabelu prenosa i
''' poruku servisa i pokazuje ih.
''' </summary>
Public Class RMServisnaForm

    Private Sub RMServisnaForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
    End Sub

    ''' <summary>Kraj obrade kroz classRMZag: tabela prenosa u grid, poruka u natpis (duza u biljeznicu).</summary>
    Public Sub PorukaKraja(ByVal dataTablePrenosa As DataTable, ByVal msg As String)
        If Me.InvokeRequired Then
            Me.Invoke(New Action(Of DataTable, String)(AddressOf PorukaKraja), dataTablePrenosa, msg)
            Exit Sub
        End If
        gcPrenos.DataSource = dataTablePrenosa
        lblPoruka.Text = NullToPrazno(msg)
        If NullToPrazno(msg).Length > 100 Then MyNotePad(msg)
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
