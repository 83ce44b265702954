' Asks for a name and hands it to the caller through the delegate set in VozaciCallback. Otkazi
' only closes the form.
Imports DevExpress.XtraEditors


Public Class UnosVozacaPumpeFrm


#Region "Properties"


    Private _vozacCallBack As SetNapomeneDelegat
    Public WriteOnly Property VozaciCallback As SetNapomeneDelegat
        Set(ByVal value As SetNapomeneDelegat)
            Me._vozacCallBack = value
        End Set

    End Property
#End Region

#Region "Methodes"

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnPrihvati_Click(sender As Object, e As EventArgs) Handles btnPrihvati.Click
        ' An empty name or a missing callback does nothing. The form stays open after accepting,
        ' so the caller must close it.
        If Not String.IsNullOrEmpty(Me.txtImeVozaca.Text) AndAlso Me._vozacCallBack IsNot Nothing Then
            _vozacCallBack.Invoke(Me.txtImeVozaca.Text)
        End If
    End Sub

    Private Sub UnosVozacaPumpeFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.btnOtkazi.Text = modPomocneFunkcije.LR(15, 0)
        Me.btnPrihvati.Text = modPomocneFunkcije.LR(16, 0)
    End Sub

#End Region

End Class
