''' <summary>
''' The typed DataSet the report designers bind to (ReversReport): one table per
''' DataMember with the columns their bindings name. The reports replace the tables with the
''' service's data before printing (Tables.Clear, Tables.Add).
''' </summary>
<Serializable()>
Public Class SISReportsDS
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SISReportsDS"
        Dim tbl As DataTable
        tbl = Me.Tables.Add("Revers")
        tbl.Columns.Add("Naziv")
        tbl.Columns.Add("Sifra")
        tbl.Columns.Add("Datum")
        tbl.Columns.Add("Broj")
        tbl.Columns.Add("Zaposleni")
        tbl.Columns.Add("Napomena")
    End Sub

End Class
