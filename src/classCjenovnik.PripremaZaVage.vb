' Builds scale export data for one warehouse, in three alternative formats, from the table
' returned by ExportZaVage_LINQ. The first function writes one semicolon-separated UTF-8 line per
' row. The second writes one fixed-width ASCII record per row and keeps only rows with a nonzero
' PLU and a six-character SIFRA. The third writes an indented UTF-8 XML message with an Item for
' each row whose SIFRA has six characters. The first two return Nothing when nothing is produced,
' so callers must handle a null array.
Partial Public Class classCjenovnik
    Implements IDisposable

    ''' <summary>
    ''' priprema sa podacima za vage
    ''' </summary>
    Friend Shared Function PripremaZaVage(ByVal zaSkladiste As Short) As Byte()
        Dim sadrzaj As Byte() = Nothing
        Dim csv As New Text.StringBuilder
        Dim csvVage As New DataTable("Vage")
        ' The empty table created above is discarded and replaced by the returned one, which may
        ' be Nothing.
        csvVage = ExportZaVage_LINQ(zaSkladiste)
        If Not csvVage Is Nothing AndAlso csvVage.Rows.Count > 0 Then
            For i As Integer = 0 To csvVage.Rows.Count - 1
                ' Fields are joined in the fixed order SIFRA, NAZIV, JM, MPC, VPC, POPUSTPOS,
                ' TARIFA, using each value's default string form with no quoting.
                csv.AppendLine(csvVage.Rows(i)("SIFRA") & ";" & csvVage.Rows(i)("NAZIV") & ";" & csvVage.Rows(i)("JM") & ";" & csvVage.Rows(i)("MPC") & ";" & csvVage.Rows(i)("VPC") & ";" & csvVage.Rows(i)("POPUSTPOS") & ";" & csvVage.Rows(i)("TARIFA"))
            Next
        End If
        If csv.Length > 0 Then
            sadrzaj = Text.Encoding.UTF8.GetBytes(csv.ToString)
        End If
        Return sadrzaj
    End Function
    ''' <summary>
    ''' priprema sa podacima za vage
    ''' </summary>
    Friend Shared Function PripremaZaVageMettlerToledo(ByVal zaSkladiste As Short) As Byte()
        Dim sadrzaj As Byte() = Nothing
        Dim ispravanPLU As Boolean
        Dim vrijednostZaTisak As String
        Dim csv As New Text.StringBuilder
        Dim csvVage As New DataTable("Vage")
        Dim sVage As String = String.Empty
        csvVage = ExportZaVage_LINQ(zaSkladiste)
        If Not csvVage Is Nothing AndAlso csvVage.Rows.Count > 0 Then
            For i As Integer = 0 To csvVage.Rows.Count - 1
                ' Each row starts with a fresh builder and flag, so only that row's record can be
                ' appended to sVage below.
                ispravanPLU = False
                vrijednostZaTisak = ""
                csv = New Text.StringBuilder
                csv.Append("0") 'Start bajt, bit ¦0¦
                csv.Append("00207") 'Identifier for data formatter (5 bajtova)

                csv.Append("0000") 'Visst värde

                csv.Append("0001") 'Versjon 0001

                csv.Append("00") 'Tabell skalar

                ' PLUVAGE goes through Decimal to Integer and is zero-padded to six digits, so 42
                ' gives "000042". A PLU of 0 marks the row as not exportable.
                Dim plu As Integer = CInt(CDec(csvVage.Rows(i)("PLUVAGE")))
                vrijednostZaTisak = CStr(plu)
                vrijednostZaTisak = vrijednostZaTisak.PadLeft(6, "0"c)
                If plu <> 0 Then
                    ispravanPLU = True
                End If
                csv.Append(vrijednostZaTisak) 'PLU-nummer 6 bajtova

                vrijednostZaTisak = csvVage.Rows(i)("SIFRA")
                ' A row stays valid only if its PLU is nonzero and SIFRA is exactly six
                ' characters. With SIFRA "123456" the line below writes the 13-digit code
                ' "0000002123456".
                If ispravanPLU Then
                    If vrijednostZaTisak.Length = 6 Then
                        ispravanPLU = True
                    Else
                        ispravanPLU = False
                    End If
                End If
                csv.Append("0000002" & vrijednostZaTisak) 'Strekodsnummer EAN13 med prefix 0000002
                vrijednostZaTisak = modPomocneFunkcije.XYFisk(CStr(csvVage.Rows(i)("NAZIV")), False)
                ' PadRight only pads to 100 characters and does not shorten a longer name, so that
                ' record becomes wider.
                vrijednostZaTisak = vrijednostZaTisak.PadRight(100)
                csv.Append(vrijednostZaTisak) 'Naziv na artikli, 100 bajtova

                ' The retail price is scaled to hundredths and zero-padded to eight digits, so
                ' 12.50 gives "00001250".
                vrijednostZaTisak = CStr(CInt(CDec(csvVage.Rows(i)("MPC") * 100)))
                vrijednostZaTisak = vrijednostZaTisak.PadLeft(8, "0"c)
                csv.Append(vrijednostZaTisak) 'Pris, 4 bajtova

                csv.Append("00000000") '4 bajtova

                csv.Append("11") '2 bajtova

                csv.Append("00000000") '4 bajtova

                csv.Append("0000") '2 bajtova

                csv.Append("00000000") '4 bajtova

                csv.Append("00000000") '4 bajtova

                csv.Append("00000000") '4 bajtova

                csv.Append("00000000") '4 bajtova

                csv.Append("0001") '2 bajtova, VARA

                csv.Append("00") '1 bajt

                csv.Append("0500") '2 bajtova

                csv.Append("000") '1 bajt


                csv.Append("000") '1 bajt
                ' AppendLine ends every record with a line break, so each kept row occupies one
                ' line of the output.
                csv.AppendLine("001") '1 bajt
                ' Invalid rows are still built but dropped here, so the output can be empty even
                ' when the table has rows.
                If ispravanPLU Then
                    sVage = sVage + csv.ToString()
                End If
            Next
        End If

        If Not String.IsNullOrEmpty(sVage) Then
            ' ASCII encoding turns any non-ASCII character into '?'.
            sadrzaj = Text.Encoding.ASCII.GetBytes(sVage)
        End If

        Return sadrzaj
    End Function

    ''' <summary>
    ''' Writes a Message root with a request header and a Write transaction element, then one Item
    ''' per row. The result is returned as the UTF-8 bytes of the whole XML document.
    ''' </summary>
    Friend Shared Function PripremaZaVageMetlerXML(ByVal zaSkladiste As Short) As Byte()
        Dim csvVage As New DataTable("Vage")
        csvVage = ExportZaVage_LINQ(zaSkladiste)
        Dim xmlStream As New System.IO.MemoryStream
        Dim xmlVage As New Xml.XmlTextWriter(xmlStream, System.Text.Encoding.UTF8)
        xmlVage.Formatting = Xml.Formatting.Indented
        xmlVage.WriteStartDocument()
        xmlVage.WriteStartElement("Message")
        xmlVage.WriteStartElement("ARTSCommonHeader")
        xmlVage.WriteAttributeString("MessageType", "Request")
        xmlVage.WriteEndElement()
        xmlVage.WriteStartElement("ItemTransaction")
        xmlVage.WriteAttributeString("ActionCode", "Write")
        xmlVage.WriteEndElement()

        ' Only SIFRA length is checked here, so rows with a PLU of 0 are still exported, unlike
        ' the fixed-width format.
        For i As Integer = 0 To csvVage.Rows.Count - 1
            If csvVage.Rows(i)("SIFRA").ToString().Length() = 6 Then
                xmlVage.WriteStartElement("Item")
                xmlVage.WriteElementString("PLU", CInt(csvVage.Rows(i)("PLUVAGE")))
                xmlVage.WriteElementString("DepartmentID", "0")
                xmlVage.WriteStartElement("AlternativeItemIDs")
                xmlVage.WriteElementString("AlternativeItemID", "0000002" & csvVage.Rows(i)("SIFRA"))
                xmlVage.WriteEndElement()
                xmlVage.WriteStartElement("Descriptions")
                xmlVage.WriteStartElement("Description")
                xmlVage.WriteAttributeString("Type", "ItemName")
                xmlVage.WriteAttributeString("Index", "1")
                xmlVage.WriteString(csvVage.Rows(i)("NAZIV"))
                xmlVage.WriteEndElement()
                xmlVage.WriteEndElement()

                xmlVage.WriteStartElement("ItemPrices")
                xmlVage.WriteStartElement("ItemPrice")
                xmlVage.WriteAttributeString("Index", "0")
                xmlVage.WriteAttributeString("ValueTypeCode", "BasePrice")
                xmlVage.WriteAttributeString("Hidden", "false")
                xmlVage.WriteAttributeString("Quantity", "1")
                xmlVage.WriteAttributeString("UnitOfMeasureCode", csvVage.Rows(i)("JM"))
                ' MPC is written as the value's own string form, unscaled, unlike the hundredths
                ' used in the fixed-width record.
                xmlVage.WriteString(csvVage.Rows(i)("MPC"))
                xmlVage.WriteEndElement()
                xmlVage.WriteEndElement()

                xmlVage.WriteStartElement("Dates")
                xmlVage.WriteStartElement("DateOffest")
                xmlVage.WriteAttributeString("Type", "BestBefore")
                xmlVage.WriteAttributeString("IsPrintEnabled", "false")
                xmlVage.WriteString("5")
                xmlVage.WriteEndElement()
                xmlVage.WriteEndElement()
                xmlVage.WriteEndElement() '<Item>
            End If
        Next
        ' Closes the Message root opened at the start. Every Item element was closed inside the
        ' loop.
        xmlVage.WriteEndElement()
        xmlVage.WriteEndDocument()
        ' Flush pushes the writer's buffered output into the memory stream, so ToArray below sees
        ' the complete document. The writer itself is never closed.
        xmlVage.Flush()

        xmlStream.Position = 0

        Return xmlStream.ToArray
    End Function
End Class
