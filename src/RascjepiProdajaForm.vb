' Lets the user pick an end date and returns it to the caller through a callback. The caller sets
' mySkladiste and SetDatumCallback before showing the form. Load defaults the date to today and
' shows the warehouse name, and only accepting passes the date back.
Imports DevExpress.Utils


Public Class RascjepiProdajaForm


    Friend MyPosiljalac As String = ""
    Friend mySkladiste As Short

    Private Sub RascjepiProdajaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        deDoDat.EditValue = FMDT(Now, DateFormat.ShortDate)
        deDoDat.Focus() : deDoDat.Select()
        Call Resursi()
        ' mySkladiste must match a key in the cached table, because Find returns Nothing for a
        ' missing row.
        lblSkladiste.Text = classSklad.cacheSklad.Rows.Find(mySkladiste)("SKL_NAZIV")

    End Sub

    Private Sub Resursi()
        Text = LR(1796, -1)
        lblDoDat.Text = LR(104, -1)
        btnPrihvati.Text = LR(16, 0)
        btnIzlaz.Text = LR(56, 1)

    End Sub

    Private Sub btnPrihvati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrihvati.Click
        If Not _SetDatumCallback Is Nothing Then
            _SetDatumCallback(deDoDat.EditValue)
        End If
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Call Sviraj("IZLAZ")
        Me.Close()
    End Sub

#Region "Delegati"
    Private _SetDatumCallback As SetDatumDelegat
    Public WriteOnly Property SetDatumCallback() As SetDatumDelegat
        Set(ByVal value As SetDatumDelegat)
            _SetDatumCallback = value
        End Set
    End Property
#End Region

End Class
