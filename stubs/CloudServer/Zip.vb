' Stand-in cloud server: zipped DataSet bytes in the program's own format (modZipUnzip.Zip_DS_Byte, read by
' UnZip_MS_HDD): one zip entry named after the DataSet, holding its XML with the schema.
Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip

Public Module Zip

    Public Function Spakuj(ds As DataSet) As Byte()
        Dim xml As New MemoryStream()
        Using w As New XmlTextWriter(xml, Text.Encoding.UTF8)
            ds.WriteXml(w, XmlWriteMode.WriteSchema)
        End Using
        Dim podaci = xml.ToArray()
        Dim izlaz As New MemoryStream()
        Using z As New ZipOutputStream(izlaz)
            z.SetLevel(9)
            z.PutNextEntry(New ZipEntry(ds.DataSetName) With {.DateTime = Date.Now, .Size = podaci.Length})
            z.Write(podaci, 0, podaci.Length)
            z.CloseEntry()
        End Using
        Return izlaz.ToArray()
    End Function

End Module
