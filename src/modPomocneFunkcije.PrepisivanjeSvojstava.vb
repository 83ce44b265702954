' Pomocne funkcije za klase zapisa (P01_..., F02_... svojstva): punjenje iz reda podataka i
' prepisivanje istoimenih svojstava izmedju dvije klase.
Partial Module modPomocneFunkcije

    ''' <summary>
    ''' Puni svojstva objekta iz reda: svojstvo ide u kolonu koja se zove kao dio imena iza
    ''' prefiksa od 4 znaka (P03_RMZ_DOK u RMZ_DOK), bez obzira na velika i mala slova; prazne
    ''' vrijednosti postaju 0, "" ili prazan datum po tipu kolone.
    ''' </summary>
    Friend Sub PopuniSvojstvaIzReda(ByVal Cilj As Object, ByVal dRow As DataRow)
        For Each svojstvo As Reflection.PropertyInfo In Cilj.GetType().GetProperties()
            If Not svojstvo.CanWrite OrElse svojstvo.Name.Length < 5 Then Continue For
            Dim kolona As String = svojstvo.Name.Substring(4)
            For Each dc As DataColumn In dRow.Table.Columns
                If dc.ColumnName.ToLower = kolona.ToLower Then
                    Select Case dc.DataType
                        Case GetType(Int16) : svojstvo.SetValue(Cilj, NullToInt16(dRow(dc.ColumnName)), Nothing)
                        Case GetType(Int32) : svojstvo.SetValue(Cilj, NullToInt32(dRow(dc.ColumnName)), Nothing)
                        Case GetType(String) : svojstvo.SetValue(Cilj, NullToPrazno(dRow(dc.ColumnName)), Nothing)
                        Case GetType(Date) : svojstvo.SetValue(Cilj, NullToDatumPrazan(dRow(dc.ColumnName)), Nothing)
                        Case GetType(Decimal) : svojstvo.SetValue(Cilj, NullToNula(dRow(dc.ColumnName)), Nothing)
                        Case GetType(Guid) : svojstvo.SetValue(Cilj, NullToGuid(dRow(dc.ColumnName)), Nothing)
                        Case Else : svojstvo.SetValue(Cilj, dRow(dc.ColumnName), Nothing)
                    End Select
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>Prepisuje vrijednosti svojstava istog imena i tipa iz jednog objekta u drugi.</summary>
    Friend Sub PrepisiIstoimenaSvojstva(ByVal Izvor As Object, ByVal Cilj As Object)
        For Each svojstvo As Reflection.PropertyInfo In Izvor.GetType().GetProperties()
            If Not svojstvo.CanRead OrElse svojstvo.GetIndexParameters().Length > 0 Then Continue For
            Dim ciljno As Reflection.PropertyInfo = Cilj.GetType().GetProperty(svojstvo.Name)
            If ciljno Is Nothing OrElse Not ciljno.CanWrite OrElse ciljno.PropertyType IsNot svojstvo.PropertyType Then Continue For
            ciljno.SetValue(Cilj, svojstvo.GetValue(Izvor, Nothing), Nothing)
        Next
    End Sub

End Module
