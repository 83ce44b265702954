''' <summary>
''' Fixed-asset journal helpers: the structure of the local journal table cachoSSMaster (SSM_*)
''' that the fixed-asset forms fill from the exchange files and clone for their grids.
''' </summary>
Partial Public Class classSSDnevni

    ''' <summary>The local fixed-asset journal (tblSSMaster); cachoSSMaster_CreateStructure gives it its columns.</summary>
    Public Shared cachoSSMaster As New DataTable("tblSSMaster")

    ''' <summary>
    ''' Builds the columns of cachoSSMaster (once; a table that has columns is left as it is),
    ''' keyed on SSM_ID.
    ''' </summary>
    Friend Shared Sub cachoSSMaster_CreateStructure()
        If cachoSSMaster.Columns.Count > 0 Then Exit Sub
        With cachoSSMaster
            .Columns.Add("SSM_ID", Type.GetType("System.Int32"))
            .Columns.Add("SSM_VN", Type.GetType("System.String"))
            .Columns.Add("SSM_NALOG", Type.GetType("System.String"))
            .Columns.Add("SSM_DATNALOG", Type.GetType("System.DateTime"))
            .Columns.Add("SSM_GODINA", Type.GetType("System.Int16"))
            .Columns.Add("SSM_SIFRA", Type.GetType("System.String"))
            .Columns.Add("SSM_PROTUKONTO", Type.GetType("System.String"))
            .Columns.Add("SSM_PARTNER", Type.GetType("System.String"))
            .Columns.Add("SSM_OPIS", Type.GetType("System.String"))
            .Columns.Add("SSM_DOK", Type.GetType("System.String"))
            .Columns.Add("SSM_DATDOK", Type.GetType("System.DateTime"))
            .Columns.Add("SSM_DPO", Type.GetType("System.DateTime"))
            .Columns.Add("SSM_DUGUJE", Type.GetType("System.Decimal"))
            .Columns.Add("SSM_POTRAZUJE", Type.GetType("System.Decimal"))
            .Columns.Add("SSM_SALDO", Type.GetType("System.Decimal"))
            .Columns.Add("SSM_PDVKONTO", Type.GetType("System.String"))
            .Columns.Add("SSM_PDVIZNOS", Type.GetType("System.Decimal"))
            .Columns.Add("SSM_DDC", Type.GetType("System.String"))
            .Columns.Add("SSM_KNJIZENO", Type.GetType("System.Boolean"))
            .Columns.Add("SSM_DATUM_VRIJEME", Type.GetType("System.DateTime"))
            ' The names joined to a line (asset, partner, counter-account), which SSSingleForm writes.
            .Columns.Add("Naziv", Type.GetType("System.String"))
            .Columns.Add("Partner", Type.GetType("System.String"))
            .Columns.Add("Protukonto", Type.GetType("System.String"))
            .PrimaryKey = New DataColumn() {.Columns("SSM_ID")}
        End With
    End Sub

End Class
