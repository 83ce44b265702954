' Module-level helpers that the till's members (classPOSKasa) need beside the offline cache
' functions of modPomocneFunkcije (XML_Cache, Cache_Delete).

Partial Module modPomocneFunkcije

    ''' <summary>
    ''' Writes ds with its schema as the cache file Ime of the firm, the file that XML_Cache reads
    ''' and Cache_Delete removes.
    ''' </summary>
    Friend Sub Cache_Save(ByVal Ime As String, ByVal ds As DataSet)
        Folder_Structure()
        ds.WriteXml(FajlKesa(Ime), XmlWriteMode.WriteSchema)
    End Sub

End Module
