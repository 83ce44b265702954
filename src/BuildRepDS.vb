''' <summary>
''' The typed DataSet the report designers bind to (BuildDinPlanReport, BuildPonudaReport): one table per
''' DataMember with the columns their bindings name. The reports replace the tables with the
''' service's data before printing (Tables.Clear, Tables.Add).
''' </summary>
<Serializable()>
Public Class BuildRepDS
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "BuildRepDS"
        Dim tbl As DataTable
        tbl = Me.Tables.Add("DinPlan")
        tbl.Columns.Add("MyOpis")
        tbl = Me.Tables.Add("Ponuda")
        tbl.Columns.Add("Iznos")
        tbl.Columns.Add("Cijena")
        tbl.Columns.Add("Kol")
        tbl.Columns.Add("JM")
        tbl.Columns.Add("Naziv")
        tbl.Columns.Add("RBr")
    End Sub

End Class
