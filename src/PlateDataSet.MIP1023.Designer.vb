Option Strict Off
Option Explicit On

Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MIP1023DataTable
        Inherits Global.System.Data.TypedTableBase(Of MIP1023Row)
        Private columnID As Global.System.Data.DataColumn
        Private columnF02_VRSTAISPLATE As Global.System.Data.DataColumn
        Private columnF03_JMB As Global.System.Data.DataColumn
        Private columnF04_OPCINA As Global.System.Data.DataColumn
        Private columnF05_DATUM_ISPLATE As Global.System.Data.DataColumn
        Private columnF06_SATI As Global.System.Data.DataColumn
        Private columnF07_BOLOVANJE As Global.System.Data.DataColumn
        Private columnF08_BRUTO As Global.System.Data.DataColumn
        Private columnF09_KORISTI As Global.System.Data.DataColumn
        Private columnF10_UKUPAN_PRIHOD As Global.System.Data.DataColumn
        Private columnF11_PIO As Global.System.Data.DataColumn
        Private columnF12_IME_PREZIME As Global.System.Data.DataColumn
        Private columnF13_ZDR As Global.System.Data.DataColumn
        Private columnF14_NEZ As Global.System.Data.DataColumn
        Private columnF15_DOPRINOSI As Global.System.Data.DataColumn
        Private columnF16_PRIHOD_UMANJEN As Global.System.Data.DataColumn
        Private columnF17_FAKTOR As Global.System.Data.DataColumn
        Private columnF18_LICNI_ODBITAK As Global.System.Data.DataColumn
        Private columnF19_OSNOVICA As Global.System.Data.DataColumn
        Private columnF20_POREZ As Global.System.Data.DataColumn
        Private columnF21_SATI_UVECANI As Global.System.Data.DataColumn
        Private columnF22_STEPEN_UVECANJA As Global.System.Data.DataColumn
        Private columnF23_SIFRA_RADNOG_MJESTA As Global.System.Data.DataColumn
        Private columnF24_PIO_UVECANI As Global.System.Data.DataColumn
        Private columnF25_PIO As Global.System.Data.DataColumn
        Private columnF26_ZDR As Global.System.Data.DataColumn
        Private columnF27_NEZ As Global.System.Data.DataColumn
        Private columnF28_DOD_ZDR As Global.System.Data.DataColumn
        Private columnBRRAD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnF02_VRSTAISPLATE = New Global.System.Data.DataColumn("F02_VRSTAISPLATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF02_VRSTAISPLATE)
            Me.columnF03_JMB = New Global.System.Data.DataColumn("F03_JMB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF03_JMB)
            Me.columnF04_OPCINA = New Global.System.Data.DataColumn("F04_OPCINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF04_OPCINA)
            Me.columnF05_DATUM_ISPLATE = New Global.System.Data.DataColumn("F05_DATUM_ISPLATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF05_DATUM_ISPLATE)
            Me.columnF06_SATI = New Global.System.Data.DataColumn("F06_SATI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF06_SATI)
            Me.columnF07_BOLOVANJE = New Global.System.Data.DataColumn("F07_BOLOVANJE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF07_BOLOVANJE)
            Me.columnF08_BRUTO = New Global.System.Data.DataColumn("F08_BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF08_BRUTO)
            Me.columnF09_KORISTI = New Global.System.Data.DataColumn("F09_KORISTI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF09_KORISTI)
            Me.columnF10_UKUPAN_PRIHOD = New Global.System.Data.DataColumn("F10_UKUPAN_PRIHOD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF10_UKUPAN_PRIHOD)
            Me.columnF11_PIO = New Global.System.Data.DataColumn("F11_PIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF11_PIO)
            Me.columnF12_IME_PREZIME = New Global.System.Data.DataColumn("F12_IME_PREZIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF12_IME_PREZIME)
            Me.columnF13_ZDR = New Global.System.Data.DataColumn("F13_ZDR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF13_ZDR)
            Me.columnF14_NEZ = New Global.System.Data.DataColumn("F14_NEZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF14_NEZ)
            Me.columnF15_DOPRINOSI = New Global.System.Data.DataColumn("F15_DOPRINOSI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF15_DOPRINOSI)
            Me.columnF16_PRIHOD_UMANJEN = New Global.System.Data.DataColumn("F16_PRIHOD_UMANJEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF16_PRIHOD_UMANJEN)
            Me.columnF17_FAKTOR = New Global.System.Data.DataColumn("F17_FAKTOR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF17_FAKTOR)
            Me.columnF18_LICNI_ODBITAK = New Global.System.Data.DataColumn("F18_LICNI_ODBITAK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF18_LICNI_ODBITAK)
            Me.columnF19_OSNOVICA = New Global.System.Data.DataColumn("F19_OSNOVICA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF19_OSNOVICA)
            Me.columnF20_POREZ = New Global.System.Data.DataColumn("F20_POREZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF20_POREZ)
            Me.columnF21_SATI_UVECANI = New Global.System.Data.DataColumn("F21_SATI_UVECANI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF21_SATI_UVECANI)
            Me.columnF22_STEPEN_UVECANJA = New Global.System.Data.DataColumn("F22_STEPEN_UVECANJA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF22_STEPEN_UVECANJA)
            Me.columnF23_SIFRA_RADNOG_MJESTA = New Global.System.Data.DataColumn("F23_SIFRA_RADNOG_MJESTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF23_SIFRA_RADNOG_MJESTA)
            Me.columnF24_PIO_UVECANI = New Global.System.Data.DataColumn("F24_PIO_UVECANI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF24_PIO_UVECANI)
            Me.columnF25_PIO = New Global.System.Data.DataColumn("F25_PIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF25_PIO)
            Me.columnF26_ZDR = New Global.System.Data.DataColumn("F26_ZDR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF26_ZDR)
            Me.columnF27_NEZ = New Global.System.Data.DataColumn("F27_NEZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF27_NEZ)
            Me.columnF28_DOD_ZDR = New Global.System.Data.DataColumn("F28_DOD_ZDR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF28_DOD_ZDR)
            Me.columnBRRAD = New Global.System.Data.DataColumn("BRRAD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRRAD)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMIP1023Row() As MIP1023Row
            Return CType(Me.NewRow,MIP1023Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MIP1023Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MIP1023Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MIP1023RowChangedEvent) Is Nothing) Then
                RaiseEvent MIP1023RowChanged(Me, New MIP1023RowChangeEvent(CType(e.Row,MIP1023Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MIP1023RowChangingEvent) Is Nothing) Then
                RaiseEvent MIP1023RowChanging(Me, New MIP1023RowChangeEvent(CType(e.Row,MIP1023Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MIP1023RowDeletedEvent) Is Nothing) Then
                RaiseEvent MIP1023RowDeleted(Me, New MIP1023RowChangeEvent(CType(e.Row,MIP1023Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MIP1023RowDeletingEvent) Is Nothing) Then
                RaiseEvent MIP1023RowDeleting(Me, New MIP1023RowChangeEvent(CType(e.Row,MIP1023Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMIP1023Row(ByVal row As MIP1023Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PlateDataSet = New PlateDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MIP1023DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PlatnaListaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlatnaListaRow)
        
        Private columnPLS_ID As Global.System.Data.DataColumn
        
        Private columnGODINA As Global.System.Data.DataColumn
        
        Private columnMJESEC As Global.System.Data.DataColumn
        
        Private columnDIO As Global.System.Data.DataColumn
        
        Private columnIME As Global.System.Data.DataColumn
        
        Private columnJMBG As Global.System.Data.DataColumn
        
        Private columnRADNOMJESTO As Global.System.Data.DataColumn
        
        Private columnADRESA As Global.System.Data.DataColumn
        
        Private columnOPCINA As Global.System.Data.DataColumn
        
        Private columnOBRJED As Global.System.Data.DataColumn
        
        Private columnKOEF As Global.System.Data.DataColumn
        
        Private columnDODKOEF As Global.System.Data.DataColumn
        
        Private columnMJESTOISPLATE As Global.System.Data.DataColumn
        
        Private columnBROJRACUNA As Global.System.Data.DataColumn
        
        Private columnTEKUCIRACUN As Global.System.Data.DataColumn
        
        Private columnMINULIGODINE As Global.System.Data.DataColumn
        
        Private columnBENEFICIRANI As Global.System.Data.DataColumn
        
        Private columnBENEFICIRANISIFRA As Global.System.Data.DataColumn
        
        Private columnBENEFICIRANIKOEF As Global.System.Data.DataColumn
        
        Private columnPIOR As Global.System.Data.DataColumn
        
        Private columnZDRR As Global.System.Data.DataColumn
        
        Private columnNEZR As Global.System.Data.DataColumn
        
        Private columnDJER As Global.System.Data.DataColumn
        
        Private columnDOPRINOSIR As Global.System.Data.DataColumn
        
        Private columnBRUTO As Global.System.Data.DataColumn
        
        Private columnLICNIKOEF As Global.System.Data.DataColumn
        
        Private columnNETOSAPOREZOM As Global.System.Data.DataColumn
        
        Private columnNETO As Global.System.Data.DataColumn
        
        Private columnDODACI As Global.System.Data.DataColumn
        
        Private columnOBUSTAVE As Global.System.Data.DataColumn
        
        Private columnCASH As Global.System.Data.DataColumn
        
        Private columnDODPIO As Global.System.Data.DataColumn
        
        Private columnPERIOD As Global.System.Data.DataColumn
        
        Private columnBRUTOII As Global.System.Data.DataColumn
        
        Private columnGRUPA As Global.System.Data.DataColumn
        
        Private columnLICNIODBITAKIZNOS As Global.System.Data.DataColumn
        
        Private columnPOREZ As Global.System.Data.DataColumn
        
        Private columnDATUMISPLATE As Global.System.Data.DataColumn
        
        Private columnNAPOMENA As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnF41_C As Global.System.Data.DataColumn
        
        Private columnF41_O As Global.System.Data.DataColumn
        
        Private columnF41_S As Global.System.Data.DataColumn
        
        Private columnF41_I As Global.System.Data.DataColumn
        
        Private columnF42_C As Global.System.Data.DataColumn
        
        Private columnF42_O As Global.System.Data.DataColumn
        
        Private columnF42_S As Global.System.Data.DataColumn
        
        Private columnF42_I As Global.System.Data.DataColumn
        
        Private columnF421_C As Global.System.Data.DataColumn
        
        Private columnF421_O As Global.System.Data.DataColumn
        
        Private columnF421_S As Global.System.Data.DataColumn
        
        Private columnF421_I As Global.System.Data.DataColumn
        
        Private columnF422_C As Global.System.Data.DataColumn
        
        Private columnF422_O As Global.System.Data.DataColumn
        
        Private columnF422_S As Global.System.Data.DataColumn
        
        Private columnF422_I As Global.System.Data.DataColumn
        
        Private columnF423_C As Global.System.Data.DataColumn
        
        Private columnF423_O As Global.System.Data.DataColumn
        
        Private columnF423_S As Global.System.Data.DataColumn
        
        Private columnF423_I As Global.System.Data.DataColumn
        
        Private columnF424_C As Global.System.Data.DataColumn
        
        Private columnF424_O As Global.System.Data.DataColumn
        
        Private columnF424_S As Global.System.Data.DataColumn
        
        Private columnF424_I As Global.System.Data.DataColumn
        
        Private columnF425_C As Global.System.Data.DataColumn
        
        Private columnF425_O As Global.System.Data.DataColumn
        
        Private columnF425_S As Global.System.Data.DataColumn
        
        Private columnF425_I As Global.System.Data.DataColumn
        
        Private columnF426_C As Global.System.Data.DataColumn
        
        Private columnF426_O As Global.System.Data.DataColumn
        
        Private columnF426_S As Global.System.Data.DataColumn
        
        Private columnF426_I As Global.System.Data.DataColumn
        
        Private columnF427_C As Global.System.Data.DataColumn
        
        Private columnF427_O As Global.System.Data.DataColumn
        
        Private columnF427_S As Global.System.Data.DataColumn
        
        Private columnF427_I As Global.System.Data.DataColumn
        
        Private columnF43_C As Global.System.Data.DataColumn
        
        Private columnF43_O As Global.System.Data.DataColumn
        
        Private columnF43_S As Global.System.Data.DataColumn
        
        Private columnF43_I As Global.System.Data.DataColumn
        
        Private columnF431_C As Global.System.Data.DataColumn
        
        Private columnF431_O As Global.System.Data.DataColumn
        
        Private columnF431_S As Global.System.Data.DataColumn
        
        Private columnF431_I As Global.System.Data.DataColumn
        
        Private columnF432_C As Global.System.Data.DataColumn
        
        Private columnF432_O As Global.System.Data.DataColumn
        
        Private columnF432_S As Global.System.Data.DataColumn
        
        Private columnF432_I As Global.System.Data.DataColumn
        
        Private columnF433_C As Global.System.Data.DataColumn
        
        Private columnF433_O As Global.System.Data.DataColumn
        
        Private columnF433_S As Global.System.Data.DataColumn
        
        Private columnF433_I As Global.System.Data.DataColumn
        
        Private columnF434_C As Global.System.Data.DataColumn
        
        Private columnF434_O As Global.System.Data.DataColumn
        
        Private columnF434_S As Global.System.Data.DataColumn
        
        Private columnF434_I As Global.System.Data.DataColumn
        
        Private columnF435_C As Global.System.Data.DataColumn
        
        Private columnF435_O As Global.System.Data.DataColumn
        
        Private columnF435_S As Global.System.Data.DataColumn
        
        Private columnF435_I As Global.System.Data.DataColumn
        
        Private columnF436_C As Global.System.Data.DataColumn
        
        Private columnF436_O As Global.System.Data.DataColumn
        
        Private columnF436_S As Global.System.Data.DataColumn
        
        Private columnF436_I As Global.System.Data.DataColumn
        
        Private columnF437_C As Global.System.Data.DataColumn
        
        Private columnF437_O As Global.System.Data.DataColumn
        
        Private columnF437_S As Global.System.Data.DataColumn
        
        Private columnF437_I As Global.System.Data.DataColumn
        
        Private columnF44_C As Global.System.Data.DataColumn
        
        Private columnF44_O As Global.System.Data.DataColumn
        
        Private columnF44_S As Global.System.Data.DataColumn
        
        Private columnF44_I As Global.System.Data.DataColumn
        
        Private columnF441_C As Global.System.Data.DataColumn
        
        Private columnF441_O As Global.System.Data.DataColumn
        
        Private columnF441_S As Global.System.Data.DataColumn
        
        Private columnF441_I As Global.System.Data.DataColumn
        
        Private columnF442_C As Global.System.Data.DataColumn
        
        Private columnF442_O As Global.System.Data.DataColumn
        
        Private columnF442_S As Global.System.Data.DataColumn
        
        Private columnF442_I As Global.System.Data.DataColumn
        
        Private columnF443_C As Global.System.Data.DataColumn
        
        Private columnF443_O As Global.System.Data.DataColumn
        
        Private columnF443_S As Global.System.Data.DataColumn
        
        Private columnF443_I As Global.System.Data.DataColumn
        
        Private columnF444_C As Global.System.Data.DataColumn
        
        Private columnF444_O As Global.System.Data.DataColumn
        
        Private columnF444_S As Global.System.Data.DataColumn
        
        Private columnF444_I As Global.System.Data.DataColumn
        
        Private columnF5_C As Global.System.Data.DataColumn
        
        Private columnF5_I As Global.System.Data.DataColumn
        
        Private columnF10_I As Global.System.Data.DataColumn
        
        Private columnPLZ_OSNOV As Global.System.Data.DataColumn
        
        Private columnLO_OSNOVNI As Global.System.Data.DataColumn
        
        Private columnLO_PK As Global.System.Data.DataColumn
        
        Private columnDOPRINOSIF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PlatnaLista"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PLS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GODINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGODINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MJESECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJESEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property JMBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJMBG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RADNOMJESTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRADNOMJESTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ADRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OPCINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPCINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OBRJEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBRJED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KOEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DODKOEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDODKOEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MJESTOISPLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJESTOISPLATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BROJRACUNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROJRACUNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TEKUCIRACUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKUCIRACUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MINULIGODINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMINULIGODINE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BENEFICIRANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBENEFICIRANI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BENEFICIRANISIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBENEFICIRANISIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BENEFICIRANIKOEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBENEFICIRANIKOEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PIORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ZDRRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDRR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NEZRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEZR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DJERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDJER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DOPRINOSIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOPRINOSIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LICNIKOEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLICNIKOEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NETOSAPOREZOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETOSAPOREZOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETO
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PlatnaListaRowChanging As PlatnaListaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PlatnaListaRowChanged As PlatnaListaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PlatnaListaRowDeleting As PlatnaListaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PlatnaListaRowDeleted As PlatnaListaRowChangeEventHandler
        
    End Class
    
End Class
