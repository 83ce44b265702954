Option Strict Off
Option Explicit On

Partial Public Class DS_Reports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RAD1GDataTable
        Inherits Global.System.Data.TypedTableBase(Of RAD1GRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F711DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF711D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STANJEPREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTANJEPRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property STANJETEKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTANJETEK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RAD1GRow
            Get
                Return CType(Me.Rows(index),RAD1GRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRAD1GRow(ByVal row As RAD1GRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRAD1GRow( _
                    ByVal OBRJED As String,  _
                    ByVal OBRJEDJIB As String,  _
                    ByVal OPCINA As String,  _
                    ByVal ADRESA As String,  _
                    ByVal KANTON As String,  _
                    ByVal TEL As String,  _
                    ByVal PERIOD As String,  _
                    ByVal GRUPA As String,  _
                    ByVal F11 As String,  _
                    ByVal F12 As String,  _
                    ByVal F13 As String,  _
                    ByVal F14 As String,  _
                    ByVal F11Z As String,  _
                    ByVal F12Z As String,  _
                    ByVal F13Z As String,  _
                    ByVal F14Z As String,  _
                    ByVal GODINA As String,  _
                    ByVal F21 As String,  _
                    ByVal F22 As String,  _
                    ByVal F23 As String,  _
                    ByVal F24 As String,  _
                    ByVal F21Z As String,  _
                    ByVal F22Z As String,  _
                    ByVal F23Z As String,  _
                    ByVal F24Z As String,  _
                    ByVal F31 As String,  _
                    ByVal F32 As String,  _
                    ByVal F33 As String,  _
                    ByVal F34 As String,  _
                    ByVal F31Z As String,  _
                    ByVal F32Z As String,  _
                    ByVal F33Z As String,  _
                    ByVal F34Z As String,  _
                    ByVal F51 As String,  _
                    ByVal F52 As String,  _
                    ByVal F53 As String,  _
                    ByVal F54 As String,  _
                    ByVal F55 As String,  _
                    ByVal F56 As String,  _
                    ByVal F57 As String,  _
                    ByVal F58 As String,  _
                    ByVal F59 As String,  _
                    ByVal F510 As String,  _
                    ByVal F511 As String,  _
                    ByVal F51Z As String,  _
                    ByVal F52Z As String,  _
                    ByVal F53Z As String,  _
                    ByVal F54Z As String,  _
                    ByVal F55Z As String,  _
                    ByVal F56Z As String,  _
                    ByVal F57Z As String,  _
                    ByVal F58Z As String,  _
                    ByVal F59Z As String,  _
                    ByVal F510Z As String,  _
                    ByVal F511Z As String,  _
                    ByVal F512 As String,  _
                    ByVal F512Z As String,  _
                    ByVal F41 As String,  _
                    ByVal F42 As String,  _
                    ByVal F43 As String,  _
                    ByVal F44 As String,  _
                    ByVal F45 As String,  _
                    ByVal F46 As String,  _
                    ByVal F47 As String,  _
                    ByVal F48 As String,  _
                    ByVal F49 As String,  _
                    ByVal F410 As String,  _
                    ByVal F411 As String,  _
                    ByVal F41Z As String,  _
                    ByVal F42Z As String,  _
                    ByVal F43Z As String,  _
                    ByVal F44Z As String,  _
                    ByVal F45Z As String,  _
                    ByVal F46Z As String,  _
                    ByVal F47Z As String,  _
                    ByVal F48Z As String,  _
                    ByVal F49Z As String,  _
                    ByVal F410Z As String,  _
                    ByVal F411Z As String,  _
                    ByVal F61 As String,  _
                    ByVal F62 As String,  _
                    ByVal F63 As String,  _
                    ByVal F64 As String,  _
                    ByVal F65 As String,  _
                    ByVal F66 As String,  _
                    ByVal F67 As String,  _
                    ByVal F68 As String,  _
                    ByVal F69 As String,  _
                    ByVal F610 As String,  _
                    ByVal F611 As String,  _
                    ByVal F612 As String,  _
                    ByVal F613 As String,  _
                    ByVal F614 As String,  _
                    ByVal F615 As String,  _
                    ByVal F616 As String,  _
                    ByVal F71A As String,  _
                    ByVal F72A As String,  _
                    ByVal F73A As String,  _
                    ByVal F74A As String,  _
                    ByVal F75A As String,  _
                    ByVal F76A As String,  _
                    ByVal F77A As String,  _
                    ByVal F78A As String,  _
                    ByVal F79A As String,  _
                    ByVal F710A As String,  _
                    ByVal F711A As String,  _
                    ByVal F71B As String,  _
                    ByVal F72B As String,  _
                    ByVal F73B As String,  _
                    ByVal F74B As String,  _
                    ByVal F75B As String,  _
                    ByVal F76B As String,  _
                    ByVal F77B As String,  _
                    ByVal F78B As String,  _
                    ByVal F79B As String,  _
                    ByVal F710B As String,  _
                    ByVal F711B As String,  _
                    ByVal F71C As String,  _
                    ByVal F72C As String,  _
                    ByVal F73C As String,  _
                    ByVal F74C As String,  _
                    ByVal F75C As String,  _
                    ByVal F76C As String,  _
                    ByVal F77C As String,  _
                    ByVal F78C As String,  _
                    ByVal F79C As String,  _
                    ByVal F710C As String,  _
                    ByVal F711C As String,  _
                    ByVal F71D As String,  _
                    ByVal F72D As String,  _
                    ByVal F73D As String,  _
                    ByVal F74D As String,  _
                    ByVal F75D As String,  _
                    ByVal F76D As String,  _
                    ByVal F77D As String,  _
                    ByVal F78D As String,  _
                    ByVal F79D As String,  _
                    ByVal F710D As String,  _
                    ByVal F711D As String,  _
                    ByVal STANJEPRE As String,  _
                    ByVal STANJETEK As String) As RAD1GRow
            Dim rowRAD1GRow As RAD1GRow = CType(Me.NewRow,RAD1GRow)
            Dim columnValuesArray() As Object = New Object() {OBRJED, OBRJEDJIB, OPCINA, ADRESA, KANTON, TEL, PERIOD, GRUPA, F11, F12, F13, F14, F11Z, F12Z, F13Z, F14Z, GODINA, F21, F22, F23, F24, F21Z, F22Z, F23Z, F24Z, F31, F32, F33, F34, F31Z, F32Z, F33Z, F34Z, F51, F52, F53, F54, F55, F56, F57, F58, F59, F510, F511, F51Z, F52Z, F53Z, F54Z, F55Z, F56Z, F57Z, F58Z, F59Z, F510Z, F511Z, F512, F512Z, F41, F42, F43, F44, F45, F46, F47, F48, F49, F410, F411, F41Z, F42Z, F43Z, F44Z, F45Z, F46Z, F47Z, F48Z, F49Z, F410Z, F411Z, F61, F62, F63, F64, F65, F66, F67, F68, F69, F610, F611, F612, F613, F614, F615, F616, F71A, F72A, F73A, F74A, F75A, F76A, F77A, F78A, F79A, F710A, F711A, F71B, F72B, F73B, F74B, F75B, F76B, F77B, F78B, F79B, F710B, F711B, F71C, F72C, F73C, F74C, F75C, F76C, F77C, F78C, F79C, F710C, F711C, F71D, F72D, F73D, F74D, F75D, F76D, F77D, F78D, F79D, F710D, F711D, STANJEPRE, STANJETEK}
            rowRAD1GRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRAD1GRow)
            Return rowRAD1GRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RAD1GDataTable = CType(MyBase.Clone,RAD1GDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RAD1GDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOBRJED = MyBase.Columns("OBRJED")
            Me.columnOBRJEDJIB = MyBase.Columns("OBRJEDJIB")
            Me.columnOPCINA = MyBase.Columns("OPCINA")
            Me.columnADRESA = MyBase.Columns("ADRESA")
            Me.columnKANTON = MyBase.Columns("KANTON")
            Me.columnTEL = MyBase.Columns("TEL")
            Me.columnPERIOD = MyBase.Columns("PERIOD")
            Me.columnGRUPA = MyBase.Columns("GRUPA")
            Me.columnF11 = MyBase.Columns("F11")
            Me.columnF12 = MyBase.Columns("F12")
            Me.columnF13 = MyBase.Columns("F13")
            Me.columnF14 = MyBase.Columns("F14")
            Me.columnF11Z = MyBase.Columns("F11Z")
            Me.columnF12Z = MyBase.Columns("F12Z")
            Me.columnF13Z = MyBase.Columns("F13Z")
            Me.columnF14Z = MyBase.Columns("F14Z")
            Me.columnGODINA = MyBase.Columns("GODINA")
            Me.columnF21 = MyBase.Columns("F21")
            Me.columnF22 = MyBase.Columns("F22")
            Me.columnF23 = MyBase.Columns("F23")
            Me.columnF24 = MyBase.Columns("F24")
            Me.columnF21Z = MyBase.Columns("F21Z")
            Me.columnF22Z = MyBase.Columns("F22Z")
            Me.columnF23Z = MyBase.Columns("F23Z")
            Me.columnF24Z = MyBase.Columns("F24Z")
            Me.columnF31 = MyBase.Columns("F31")
            Me.columnF32 = MyBase.Columns("F32")
            Me.columnF33 = MyBase.Columns("F33")
            Me.columnF34 = MyBase.Columns("F34")
            Me.columnF31Z = MyBase.Columns("F31Z")
            Me.columnF32Z = MyBase.Columns("F32Z")
            Me.columnF33Z = MyBase.Columns("F33Z")
            Me.columnF34Z = MyBase.Columns("F34Z")
            Me.columnF51 = MyBase.Columns("F51")
            Me.columnF52 = MyBase.Columns("F52")
            Me.columnF53 = MyBase.Columns("F53")
            Me.columnF54 = MyBase.Columns("F54")
            Me.columnF55 = MyBase.Columns("F55")
            Me.columnF56 = MyBase.Columns("F56")
            Me.columnF57 = MyBase.Columns("F57")
            Me.columnF58 = MyBase.Columns("F58")
            Me.columnF59 = MyBase.Columns("F59")
            Me.columnF510 = MyBase.Columns("F510")
            Me.columnF511 = MyBase.Columns("F511")
            Me.columnF51Z = MyBase.Columns("F51Z")
            Me.columnF52Z = MyBase.Columns("F52Z")
            Me.columnF53Z = MyBase.Columns("F53Z")
            Me.columnF54Z = MyBase.Columns("F54Z")
            Me.columnF55Z = MyBase.Columns("F55Z")
            Me.columnF56Z = MyBase.Columns("F56Z")
            Me.columnF57Z = MyBase.Columns("F57Z")
            Me.columnF58Z = MyBase.Columns("F58Z")
            Me.columnF59Z = MyBase.Columns("F59Z")
            Me.columnF510Z = MyBase.Columns("F510Z")
            Me.columnF511Z = MyBase.Columns("F511Z")
            Me.columnF512 = MyBase.Columns("F512")
            Me.columnF512Z = MyBase.Columns("F512Z")
            Me.columnF41 = MyBase.Columns("F41")
            Me.columnF42 = MyBase.Columns("F42")
            Me.columnF43 = MyBase.Columns("F43")
            Me.columnF44 = MyBase.Columns("F44")
            Me.columnF45 = MyBase.Columns("F45")
            Me.columnF46 = MyBase.Columns("F46")
            Me.columnF47 = MyBase.Columns("F47")
            Me.columnF48 = MyBase.Columns("F48")
            Me.columnF49 = MyBase.Columns("F49")
            Me.columnF410 = MyBase.Columns("F410")
            Me.columnF411 = MyBase.Columns("F411")
            Me.columnF41Z = MyBase.Columns("F41Z")
            Me.columnF42Z = MyBase.Columns("F42Z")
            Me.columnF43Z = MyBase.Columns("F43Z")
            Me.columnF44Z = MyBase.Columns("F44Z")
            Me.columnF45Z = MyBase.Columns("F45Z")
            Me.columnF46Z = MyBase.Columns("F46Z")
            Me.columnF47Z = MyBase.Columns("F47Z")
            Me.columnF48Z = MyBase.Columns("F48Z")
            Me.columnF49Z = MyBase.Columns("F49Z")
            Me.columnF410Z = MyBase.Columns("F410Z")
            Me.columnF411Z = MyBase.Columns("F411Z")
            Me.columnF61 = MyBase.Columns("F61")
            Me.columnF62 = MyBase.Columns("F62")
            Me.columnF63 = MyBase.Columns("F63")
            Me.columnF64 = MyBase.Columns("F64")
            Me.columnF65 = MyBase.Columns("F65")
            Me.columnF66 = MyBase.Columns("F66")
            Me.columnF67 = MyBase.Columns("F67")
            Me.columnF68 = MyBase.Columns("F68")
            Me.columnF69 = MyBase.Columns("F69")
            Me.columnF610 = MyBase.Columns("F610")
            Me.columnF611 = MyBase.Columns("F611")
            Me.columnF612 = MyBase.Columns("F612")
            Me.columnF613 = MyBase.Columns("F613")
            Me.columnF614 = MyBase.Columns("F614")
            Me.columnF615 = MyBase.Columns("F615")
            Me.columnF616 = MyBase.Columns("F616")
            Me.columnF71A = MyBase.Columns("F71A")
            Me.columnF72A = MyBase.Columns("F72A")
            Me.columnF73A = MyBase.Columns("F73A")
            Me.columnF74A = MyBase.Columns("F74A")
            Me.columnF75A = MyBase.Columns("F75A")
            Me.columnF76A = MyBase.Columns("F76A")
            Me.columnF77A = MyBase.Columns("F77A")
            Me.columnF78A = MyBase.Columns("F78A")
            Me.columnF79A = MyBase.Columns("F79A")
            Me.columnF710A = MyBase.Columns("F710A")
            Me.columnF711A = MyBase.Columns("F711A")
            Me.columnF71B = MyBase.Columns("F71B")
            Me.columnF72B = MyBase.Columns("F72B")
            Me.columnF73B = MyBase.Columns("F73B")
            Me.columnF74B = MyBase.Columns("F74B")
            Me.columnF75B = MyBase.Columns("F75B")
            Me.columnF76B = MyBase.Columns("F76B")
            Me.columnF77B = MyBase.Columns("F77B")
            Me.columnF78B = MyBase.Columns("F78B")
            Me.columnF79B = MyBase.Columns("F79B")
            Me.columnF710B = MyBase.Columns("F710B")
            Me.columnF711B = MyBase.Columns("F711B")
            Me.columnF71C = MyBase.Columns("F71C")
            Me.columnF72C = MyBase.Columns("F72C")
            Me.columnF73C = MyBase.Columns("F73C")
            Me.columnF74C = MyBase.Columns("F74C")
            Me.columnF75C = MyBase.Columns("F75C")
            Me.columnF76C = MyBase.Columns("F76C")
            Me.columnF77C = MyBase.Columns("F77C")
            Me.columnF78C = MyBase.Columns("F78C")
            Me.columnF79C = MyBase.Columns("F79C")
            Me.columnF710C = MyBase.Columns("F710C")
            Me.columnF711C = MyBase.Columns("F711C")
            Me.columnF71D = MyBase.Columns("F71D")
            Me.columnF72D = MyBase.Columns("F72D")
            Me.columnF73D = MyBase.Columns("F73D")
            Me.columnF74D = MyBase.Columns("F74D")
            Me.columnF75D = MyBase.Columns("F75D")
            Me.columnF76D = MyBase.Columns("F76D")
            Me.columnF77D = MyBase.Columns("F77D")
            Me.columnF78D = MyBase.Columns("F78D")
            Me.columnF79D = MyBase.Columns("F79D")
            Me.columnF710D = MyBase.Columns("F710D")
            Me.columnF711D = MyBase.Columns("F711D")
            Me.columnSTANJEPRE = MyBase.Columns("STANJEPRE")
            Me.columnSTANJETEK = MyBase.Columns("STANJETEK")
        End Sub
        
    End Class
    
End Class
