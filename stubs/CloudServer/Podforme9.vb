' Stand-in cloud server: an article's pictures as the articles' screen keeps them. ArtikliForm saves the three sizes of a
' picture through the document manager (UploadDocument, folder "Artikli": the code, the code with "_Large" and with
' "_TS", each with the company's picture extension) and classLoadImage reads the first back by its pointer
' "Artikli\<code><extension>" (DownloadDocument), which names the folder with a backslash; CloudArtikli.DeleteImage
' (the code and the extension) removes the three.
' The CRM's codebook of the tasks' kinds (CRMForm's option "sifrarnici" -> CRMTipoviVrste, CloudAlati): a kind's save
' (CRM_Vrste_Snimi: VrstaID -1 a new one, which gets the next free VR_ID, else the kind of that id) keeps its type (TipID)
' and its two names in the kinds' family (CRMVrste, as VR_ID, VR_TIPID, VR_NAZIV and VR_NAZIV2, the columns its grid
' names), CRM_Vrste_Brisi removes it, and a type's kinds (CRM_GetVrstaDS, Podforme8.vb) also give their second name.
Partial Public Class Store

    ''' <summary>The answer of the pictures' read by a backslash pointer and of their delete, or Nothing for any other operation.</summary>
    Private Function Podforme9(op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim s = Function(k As String) If(ulaz.ContainsKey(k), Convert.ToString(ulaz(k)), "")
        If op.Name = "DownloadDocument" AndAlso s("PointerFileName").Contains("\") Then
            Dim doc As Byte() = Nothing
            SyncLock _lock
                _dokumenti.TryGetValue(s("Firma") & "|" & s("PointerFileName").Replace("\", "/"), doc)
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", doc}, {"sMessage", ""}}
        End If
        If op.Contract = "ICloudArtikli" AndAlso op.Name = "DeleteImage" Then
            SyncLock _lock
                For Each dio In {"", "_Large", "_TS"}
                    _dokumenti.Remove(s("Firma") & "|Artikli/" & s("sifraArtikla") & dio & s("Extenzija"))
                Next
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", Nothing}}
        End If
        If op.Contract = "ICloudAlati" AndAlso {"CRM_Vrste_Snimi", "CRM_Vrste_Brisi", "CRM_GetVrstaDS"}.Contains(op.Name) Then
            Dim firma = s("FirmaID")
            SyncLock _lock
                Dim ds = Kept(firma, "CRMVrste", True)
                If ds.Tables.Count = 0 Then ds.Tables.Add("tblCRMVrste")
                Dim t = ds.Tables(0)
                For Each k In {"VR_ID", "VR_TIPID", "VR_NAZIV", "VR_NAZIV2"}
                    If Not t.Columns.Contains(k) Then t.Columns.Add(k, If(k.EndsWith("ID"), GetType(Integer), GetType(String)))
                Next
                Dim id = If(ulaz.ContainsKey("VrstaID"), CInt(ulaz("VrstaID")), 0)
                Dim red = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r("VR_ID")) = CStr(id))
                Select Case op.Name
                    Case "CRM_Vrste_Brisi"
                        If red IsNot Nothing Then t.Rows.Remove(red)
                        Return New Dictionary(Of String, Object) From {{"", Nothing}}
                    Case "CRM_Vrste_Snimi"
                        If id = -1 OrElse red Is Nothing Then
                            red = t.NewRow() : t.Rows.Add(red)
                            red("VR_ID") = t.Rows.Cast(Of DataRow)().Where(Function(r) Not IsDBNull(r("VR_ID"))).Select(Function(r) CInt(r("VR_ID"))).DefaultIfEmpty(0).Max() + 1
                        End If
                        red("VR_TIPID") = ulaz("TipID") : red("VR_NAZIV") = ulaz("Naziv") : red("VR_NAZIV2") = ulaz("Naziv2")
                        Return New Dictionary(Of String, Object) From {{"", red("VR_ID")}}
                End Select
                Dim odgovor = CrmZadaci(op, firma, ulaz)
                Dim vrste = CType(odgovor(""), DataSet).Tables(0)
                vrste.Columns.Add("VR_NAZIV2")
                For Each v As DataRow In vrste.Rows
                    v("VR_NAZIV2") = t.Rows.Cast(Of DataRow)().Where(Function(r) Convert.ToString(r("VR_ID")) = Convert.ToString(v("VR_ID"))).Select(Function(r) r("VR_NAZIV2")).FirstOrDefault()
                Next
                Return odgovor
            End SyncLock
        End If
        Return Nothing
    End Function

End Class
