Option Strict Off
Option Explicit On

Partial Public Class DS_VozilaReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DT_TUSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DT_TUSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDT_TUSRow(ByVal row As DT_TUSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_VozilaReport = New DS_VozilaReport()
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
            attribute2.FixedValue = "DT_TUSDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DT_RadniNalogRow
        Inherits Global.System.Data.DataRow
        
        Private tableDT_RadniNalog As DT_RadniNalogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDT_RadniNalog = CType(Me.Table,DT_RadniNalogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PARTNEROPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.PARTNEROPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNEROPIS' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.PARTNEROPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VOZILOOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.VOZILOOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOZILOOPIS' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.VOZILOOPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SKLADISTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.SKLADISTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SKLADISTE' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.SKLADISTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DATUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.DATUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.DATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VOZAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.VOZACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOZAC' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.VOZACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DATUMUGRADNJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.DATUMUGRADNJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUMUGRADNJE' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.DATUMUGRADNJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GODINA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.GODINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GODINA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.GODINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KUBIKAZA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.KUBIKAZAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KUBIKAZA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.KUBIKAZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SNAGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.SNAGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNAGA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.SNAGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MJESTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.MJESTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJESTA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.MJESTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OBLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.OBLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBLIK' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.OBLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VRSTAVOZILA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.VRSTAVOZILAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRSTAVOZILA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.VRSTAVOZILAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SERVISER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.SERVISERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVISER' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.SERVISERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIFRA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAZIV' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property JM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JM' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.JMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KOL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.KOLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOL' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.KOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SERBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.SERBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERBR' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.SERBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VRSTASERVISA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.VRSTASERVISAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRSTASERVISA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.VRSTASERVISAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IZDATNICA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.IZDATNICAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZDATNICA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.IZDATNICAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAPOMENA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.NAPOMENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BROJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.BROJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BROJ' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.BROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SEZ_DIZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.SEZ_DIZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEZ_DIZ' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.SEZ_DIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MV_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.MV_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MV_NAZIV' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.MV_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MO_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.MO_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MO_NAZIV' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.MO_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SEZ_BROJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.SEZ_BROJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEZ_BROJ' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.SEZ_BROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AUT_SASIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.AUT_SASIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AUT_SASIJA' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.AUT_SASIJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TA_BROJTABLICE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.TA_BROJTABLICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TA_BROJTABLICE' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.TA_BROJTABLICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SEZ_PRIJEMKM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.SEZ_PRIJEMKMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEZ_PRIJEMKM' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.SEZ_PRIJEMKMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SEZ_NAPOMENAKUPAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_RadniNalog.SEZ_NAPOMENAKUPACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEZ_NAPOMENAKUPAC' in table 'DT_RadniNalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_RadniNalog.SEZ_NAPOMENAKUPACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsPARTNEROPISNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.PARTNEROPISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetPARTNEROPISNull()
            Me(Me.tableDT_RadniNalog.PARTNEROPISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsVOZILOOPISNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.VOZILOOPISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetVOZILOOPISNull()
            Me(Me.tableDT_RadniNalog.VOZILOOPISColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
