' Sums Decimal columns over DataTable rows picked by a worker code through DataTable.Select,
' returning 0 when no row matches.
Partial Public Class ValtatraObracunForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function GetSveBonuseZaRadnika(DT As DataTable, Radnik As String) As Decimal
        Dim iznos As Decimal = 0
        Dim dr As DataRow
        ' Only rows with OrigRaspored = 0 count, and single quotes in the code are doubled, so a'b
        ' becomes 'a''b' and the filter stays valid.
        For Each dr In DT.Select("OrigRaspored = 0 AND SifraDelavca='" & Replace(Radnik, "'", "''") & "'")
            iznos = iznos + dr("OTIBRUTO") + dr("BONUSBRUTO") + dr("COMBRUTO")
        Next
        Return iznos
    End Function

    Private Function GetBrutoKoristi(DT As DataTable, Radnik As String) As Decimal
        Dim iznos As Decimal = 0
        Dim dr As DataRow
        ' The worker column here is PLS_RADNIK, not SifraDelavca.
        For Each dr In DT.Select("PLS_RADNIK='" & Replace(Radnik, "'", "''") & "'")
            iznos = iznos + dr("KORISTI")
        Next
        Return iznos
    End Function

    Private Function IznosTO_Prevoz(DT As DataTable, Radnik As String, VrstaPlacila As String) As Decimal
        Dim Iznos As Decimal = 0
        Dim dr As DataRow
        ' Rows must match both the worker and the payment type, each with its quotes doubled.
        For Each dr In DT.Select("PLS_RADNIK='" & Replace(Radnik, "'", "''") & "' AND PLD_VEZA='" & Replace(VrstaPlacila, "'", "''") & "'")
            Iznos = Iznos + dr("IZNOS")
        Next
        Return Iznos
    End Function

End Class
