''' <summary>
''' Process-wide DataSets that give the auxiliary documents (pomocni dokumenti) and the norms
''' (normativi) their table structure, as classRMOffLine does for the goods documents: the forms
''' clone tblPomSta and tblNormSta for a document's first line, so the line grids have their
''' columns and key before the service returns any row.
''' </summary>
Public Class classRMServOffline

    ''' <summary>
    ''' One DataSet for the whole process, so every form that clones tblPomZag or tblPomSta gets the
    ''' same columns and key; it holds no tables until CreatePomDokStructure has run.
    ''' </summary>
    Friend Shared cachoPomDok As New DataSet("PomDok")
    ''' <summary>
    ''' Becomes True only on the last step of CreatePomDokStructure, after both tables are in the
    ''' set.
    ''' </summary>
    Friend Shared cachoPomDok_Created As Boolean = False

    Friend Shared cachoNormativi As New DataSet("Normativi")
    Friend Shared cachoNormativi_Created As Boolean = False

    ''' <summary>
    ''' Builds tblPomZag and tblPomSta once; later calls return at once.
    ''' </summary>
    Friend Shared Sub CreatePomDokStructure()
        ' Without this return, a second call would add a table named tblPomZag again, and
        ' DataSet.Tables.Add throws DuplicateNameException for a name already in the set.
        If cachoPomDok_Created Then Exit Sub

        Dim tabZag As New DataTable("tblPomZag")
        With tabZag
            .Columns.Add("PZ_ID", Type.GetType("System.Int32"))
            .Columns.Add("PZ_OTAC_ID", Type.GetType("System.Int32"))
            .Columns.Add("PZ_DOK", Type.GetType("System.String"))
            .Columns.Add("PZ_DATDOK", Type.GetType("System.DateTime"))
            .Columns.Add("PZ_PARTNER", Type.GetType("System.String"))
            .Columns.Add("PARTNERNAZIV", Type.GetType("System.String"))
            .Columns.Add("PZ_NASLOV", Type.GetType("System.String"))
            .Columns.Add("PZ_NAPOMENA", Type.GetType("System.String"))
            .Columns.Add("PZ_STATUS", Type.GetType("System.Int16"))
            .Columns.Add("RMZ_SKLADISTE", Type.GetType("System.Int16"))
            ' Making PZ_ID the primary key also makes it unique and non-null, so Rows.Find works
            ' on it and a second row with the same id is rejected.
            .PrimaryKey = New DataColumn() {.Columns("PZ_ID")}
        End With

        Dim tabSta As New DataTable("tblPomSta")
        With tabSta
            .Columns.Add("PS_ID", Type.GetType("System.Int32"))
            ' This PZ_ID points back to the header's PZ_ID; no DataRelation is defined here, so
            ' only the values keep the link.
            .Columns.Add("PZ_ID", Type.GetType("System.Int32"))
            .Columns.Add("PS_SIFRA", Type.GetType("System.String"))
            .Columns.Add("PS_UNESENIBARKOD", Type.GetType("System.String"))
            .Columns.Add("PS_KOLICINA", Type.GetType("System.Decimal"))
            .Columns.Add("PS_CODE128", Type.GetType("System.String"))
            .Columns.Add("ART_NAZIV", Type.GetType("System.String"))
            .Columns.Add("ART_JM", Type.GetType("System.String"))
            .Columns.Add("ART_GRUPA", Type.GetType("System.Int32"))
            .Columns.Add("AGP_NAZIV", Type.GetType("System.String"))
            ' A clone of this table keeps the PS_ID key, so lines added before the service returns
            ' their ids still need distinct, non-null PS_ID values.
            .PrimaryKey = New DataColumn() {.Columns("PS_ID")}
        End With

        ' Both tables are built before they are added, so tblPomZag sits at index 0 and tblPomSta
        ' at index 1.
        cachoPomDok.Tables.Add(tabZag)
        cachoPomDok.Tables.Add(tabSta)
        cachoPomDok_Created = True
    End Sub

    ''' <summary>
    ''' Builds tblNormZag and tblNormSta once; later calls return at once.
    ''' </summary>
    Friend Shared Sub CreateNormativiStructure()
        ' Same guard as in CreatePomDokStructure: a repeat call would add tblNormZag twice and
        ' throw.
        If cachoNormativi_Created Then Exit Sub

        Dim tabZag As New DataTable("tblNormZag")
        With tabZag
            .Columns.Add("NOZ_ID", Type.GetType("System.Int32"))
            .Columns.Add("NOZ_SIFRA", Type.GetType("System.String"))
            .Columns.Add("NOZ_SKLADISTE", Type.GetType("System.Int16"))
            .Columns.Add("NOZ_KOLICINA", Type.GetType("System.Decimal"))
            .Columns.Add("NOZ_TIP", Type.GetType("System.Int16"))
            .Columns.Add("NOZ_VRSTA", Type.GetType("System.Int16"))
            .Columns.Add("NOZ_AKTIVNO", Type.GetType("System.Boolean"))
            .Columns.Add("ART_NAZIV", Type.GetType("System.String"))
            .Columns.Add("ART_JM", Type.GetType("System.String"))
            .PrimaryKey = New DataColumn() {.Columns("NOZ_ID")}
        End With

        Dim tabSta As New DataTable("tblNormSta")
        With tabSta
            .Columns.Add("NOS_ID", Type.GetType("System.Int32"))
            ' NOZ_ID links a norm line to its header's NOZ_ID by value only, since no DataRelation
            ' is built.
            .Columns.Add("NOZ_ID", Type.GetType("System.Int32"))
            .Columns.Add("NOS_SIFRA", Type.GetType("System.String"))
            .Columns.Add("NOS_KOL", Type.GetType("System.Decimal"))
            .Columns.Add("NOS_VRSTASTAVKE", Type.GetType("System.Int16"))
            .Columns.Add("ART_NAZIV", Type.GetType("System.String"))
            .Columns.Add("ART_KATBR", Type.GetType("System.String"))
            .Columns.Add("ART_JM", Type.GetType("System.String"))
            .Columns.Add("ART_GRUPA", Type.GetType("System.Int32"))
            .Columns.Add("AGP_NAZIV", Type.GetType("System.String"))
            ' As with PS_ID, a clone of tblNormSta carries this key, so each line needs its own
            ' non-null NOS_ID.
            .PrimaryKey = New DataColumn() {.Columns("NOS_ID")}
        End With

        cachoNormativi.Tables.Add(tabZag)
        cachoNormativi.Tables.Add(tabSta)
        cachoNormativi_Created = True
    End Sub

End Class
