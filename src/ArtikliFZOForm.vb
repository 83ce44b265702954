''' <summary>
''' Edits a list of code and quantity pairs that arrives and leaves as one delimited string. On
''' load, MyFZO is split into a two-column table shown in the grid. On save, the grid rows are
''' joined back into the same "code;qty|code;qty" form, and the result is passed to MyCallBack
''' before the form closes. MyFZO and MyCallBack therefore have to be set before the form is shown.
''' Cancel closes the form without invoking the callback, so the caller's value stays unchanged.
''' </summary>
Public Class ArtikliFZOForm
    Friend MyFZO As String = ""
    Friend MyCallBack As SetNapomeneDelegat = Nothing

    Private Sub ArtikliFZOForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGV()
    End Sub

    Private Sub Resursi()
        Me.btnSnimi.Text = LR(162, 0)
        Me.btnCancel.Text = LR(15, 0)
        Me.colSIFRA.Caption = "FZO " & LR(181, -1)
        Me.colKOL.Caption = "kg/kom"
    End Sub

    Private Sub PopulateGV()
        Dim DT As New DataTable
        DT.Columns.Add("SIFRA", GetType(String))
        DT.Columns.Add("KOL", GetType(Decimal))
        Dim DR As DataRow
        Try
            If Me.MyFZO <> "" Then
                Dim I As Integer
                ' MyFZO has the form "code;qty|code;qty". A part with no ";" or an unconvertible
                ' quantity throws; that part is skipped and the remaining parts are still read.
                Dim Fields() As String = Me.MyFZO.Split("|")
                Dim SubFields() As String
                For I = 0 To Fields.Length - 1
                    Try
                        SubFields = Fields(I).Split(";")
                        DR = DT.NewRow
                        DR("SIFRA") = SubFields(0)
                        DR("KOL") = SubFields(1)
                        DT.Rows.Add(DR)
                    Catch ex As Exception
                    End Try
                Next
                ' Marks the parsed rows as unchanged, so the grid starts with no pending edits.
                DT.AcceptChanges()
            End If
        Catch ex As Exception
        End Try
        GControl.DataSource = DT
        DT.Dispose()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Dim FZO As String = ""
        Dim I As Integer
        Dim Sifra As String = ""
        Dim Kolic As Object
        Dim KoliD As Decimal = 0
        For I = 0 To GView.RowCount - 1
            Sifra = NullToPrazno(GView.GetRowCellValue(I, Me.colSIFRA)).Trim
            Kolic = GView.GetRowCellValue(I, Me.colKOL)
            ' An empty or cleared quantity cell counts as zero, so the check below drops that row.
            If Kolic Is Nothing OrElse IsDBNull(Kolic) Then
                KoliD = 0
            Else
                KoliD = CType(Kolic, Decimal)
            End If
            ' For example, rows ("A", 2.5), ("", 3) and ("B", 0) produce "A;2.5", because a blank
            ' code or a zero quantity is skipped.
            If Sifra <> "" AndAlso KoliD <> 0 Then
                If FZO = "" Then
                    FZO = Sifra & ";" & CStr(KoliD)
                Else
                    FZO = FZO & "|" & Sifra & ";" & CStr(KoliD)
                End If
            End If
        Next

        ' The callback gets an empty string when no row qualifies.
        If Me.MyCallBack IsNot Nothing Then Me.MyCallBack.Invoke(FZO)

        Me.Close()
    End Sub
End Class
