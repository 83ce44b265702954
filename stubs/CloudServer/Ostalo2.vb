' Stand-in cloud server: a hotel safe deposit's print (CloudHotel Safe_Print): the kept deposit (family Safe, as Safe_Save
' keeps it) whose ID is the SafID sent, in table SefSingle, its guest (PartnerID) also as Partner, the name the report binds.

Partial Public Class Store

    ''' <summary>The answer of Safe_Print, or Nothing for any other operation.</summary>
    Private Function Ostalo2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Contract <> "ICloudHotel" OrElse op.Name <> "Safe_Print" Then Return Nothing
        Dim ispis As New DataSet("Safe")
        SyncLock _lock
            Dim ds = Kept(firma, "Safe", False)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Columns.Contains("ID") Then
                Dim t = ds.Tables(0).Clone()
                t.TableName = "SefSingle"
                For Each r In ds.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("ID")) = Convert.ToString(ulaz("SafID")))
                    t.ImportRow(r)
                Next
                If Not t.Columns.Contains("Partner") AndAlso t.Columns.Contains("PartnerID") Then
                    t.Columns.Add("Partner", GetType(String))
                    For Each r As DataRow In t.Rows
                        r("Partner") = r("PartnerID")
                    Next
                End If
                ispis.Tables.Add(t)
            End If
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ispis}}
    End Function

End Class
