' Part of the form that stores a caller-supplied delegate and, on load, runs five setup calls in
' order before disabling btnPrev.
Partial Public Class FaktureServisiForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Write-only, so the delegate can be set here but not read back through this property.
    ''' </summary>
    Public WriteOnly Property SetPopulateRMCallBack As PopulateRMDelegat
        Set(value As PopulateRMDelegat)
            _SetPopulateRMCallBack = value
        End Set
    End Property

    Private Sub FaktureServisiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PopulateLookuNacinPlacanja()
        PopulateLookupObrJed()
        PopulateGridFaktureServisi()
        PopulateLookUpValuta()
        Resursi()
        ' Runs after every setup call, so btnPrev always starts disabled.
        Me.btnPrev.Enabled = False
    End Sub

End Class
