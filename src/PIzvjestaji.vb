''' <summary>
''' The typed DataSet the report designers bind to (ALPutniInoReport, ALPutniNaloziReport, ALPutniVozilaReport, ALPutniVozilaTeretniReport, UgovoriODEvidencijaReport): one table per
''' DataMember with the columns their bindings name. The reports replace the tables with the
''' service's data before printing (Tables.Clear, Tables.Add).
''' </summary>
<Serializable()>
Public Class PIzvjestaji
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "PIzvjestaji"
        Dim tbl As DataTable
        tbl = Me.Tables.Add("dtPutniNalozi")
        tbl.Columns.Add("PN_UMJESTO")
        tbl.Columns.Add("PN_U")
        tbl.Columns.Add("PN_PRAVAC")
        tbl.Columns.Add("PN_TROSKOVI")
        tbl.Columns.Add("PN_AKONTACIJA")
        tbl.Columns.Add("PN_TRAJANJE")
        tbl.Columns.Add("PN_RADI")
        tbl.Columns.Add("PN_ZVANJE")
        tbl.Columns.Add("PN_VOZAC")
        tbl.Columns.Add("PN_DATUM")
        tbl.Columns.Add("PN_BROJ")
        tbl = Me.Tables.Add("dtPutniVozila")
        tbl.Columns.Add("PV_VOZILO")
        tbl.Columns.Add("PV_SJEDISTA")
        tbl.Columns.Add("PV_REGISTRACIJA")
        tbl.Columns.Add("PV_RELACIJA")
        tbl.Columns.Add("PV_VOZAC2")
        tbl.Columns.Add("PV_VOZAC")
        tbl.Columns.Add("PV_BROJ")
        tbl.Columns.Add("PV_DATUM")
        tbl.Columns.Add("PV_PUTNIK2")
        tbl.Columns.Add("PV_PUTNIK")
        tbl.Columns.Add("PV_NOSIVOST")
        tbl.Columns.Add("PV_UKUPNAMASA")
        tbl = Me.Tables.Add("DTEvidecnijaUgovoriOD")
        tbl.Columns.Add("POCETAK")
        tbl.Columns.Add("KRAJ")
        tbl.Columns.Add("MJESTO")
        tbl.Columns.Add("POSAO")
        tbl.Columns.Add("AKT")
        tbl.Columns.Add("PREBIVALISTE")
        tbl.Columns.Add("MJESTOROD")
        tbl.Columns.Add("DATROD")
        tbl.Columns.Add("SPOL")
        tbl.Columns.Add("JMGB")
        tbl.Columns.Add("IME")
    End Sub

End Class
