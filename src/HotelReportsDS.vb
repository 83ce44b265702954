''' <summary>
''' The typed DataSet the report designers bind to (SefSingleReport): one table per
''' DataMember with the columns their bindings name. The reports replace the tables with the
''' service's data before printing (Tables.Clear, Tables.Add).
''' </summary>
<Serializable()>
Public Class HotelReportsDS
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "HotelReportsDS"
        Dim tbl As DataTable
        tbl = Me.Tables.Add("SefSingle")
        tbl.Columns.Add("Slika")
        tbl.Columns.Add("UserOut")
        tbl.Columns.Add("UserIn")
        tbl.Columns.Add("OpisOut")
        tbl.Columns.Add("OpisIn")
        tbl.Columns.Add("DatumOut")
        tbl.Columns.Add("DatumIn")
        tbl.Columns.Add("Partner")
    End Sub

End Class
