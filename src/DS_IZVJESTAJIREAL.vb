''' <summary>
''' The typed DataSet the report designers bind to (REALRekapitulacijaReport): one table per
''' DataMember with the columns their bindings name. The reports replace the tables with the
''' service's data before printing (Tables.Clear, Tables.Add).
''' </summary>
<Serializable()>
Public Class DS_IZVJESTAJIREAL
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DS_IZVJESTAJIREAL"
        Dim tbl As DataTable
        tbl = Me.Tables.Add("DT_Rekapitulacija")
        tbl.Columns.Add("IZNOS2")
        tbl.Columns.Add("IZNOS1")
        tbl.Columns.Add("NAZIV")
        tbl.Columns.Add("GRUPAN2")
        tbl.Columns.Add("GRUPAN1")
        tbl.Columns.Add("GRUPA")
    End Sub

End Class
