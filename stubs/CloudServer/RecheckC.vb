' Stand-in cloud server: an article's pictures as the articles' screen keeps them. ArtikliForm saves the three sizes of a
' picture through the document manager (UploadDocument, folder "Artikli": the code, the code with "_Large" and with
' "_TS", each with the company's picture extension) and classLoadImage reads the first back by its pointer
' "Artikli\<code><extension>" (DownloadDocument), which names the folder with a backslash; CloudArtikli.DeleteImage
' (the code and the extension) removes the three.
Partial Public Class Store

    ''' <summary>The answer of the pictures' read by a backslash pointer and of their delete, or Nothing for any other operation.</summary>
    Private Function RecheckC(op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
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
        Return Nothing
    End Function

End Class
