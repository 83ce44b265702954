Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SpecifikacijaFBiHDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecifikacijaFBiHRow)
        Private columnPLZ_ID As Global.System.Data.DataColumn
        Private columnPIOF_POSTO As Global.System.Data.DataColumn
        Private columnZDRF_POSTO As Global.System.Data.DataColumn
        Private columnNEZF_POSTO As Global.System.Data.DataColumn
        Private columnPIOR_POSTO As Global.System.Data.DataColumn
        Private columnZDRR_POSTO As Global.System.Data.DataColumn
        Private columnNEZR_POSTO As Global.System.Data.DataColumn
        Private columnPOREZ_POSTO As Global.System.Data.DataColumn
        Private columnPIOF_IZNOS As Global.System.Data.DataColumn
        Private columnZDRF_IZNOS As Global.System.Data.DataColumn
        Private columnNEZF_IZNOS As Global.System.Data.DataColumn
        Private columnPOREZN_IZNOS As Global.System.Data.DataColumn
        Private columnPOREZV_IZNOS As Global.System.Data.DataColumn
        Private columnPIOR_IZNOS As Global.System.Data.DataColumn
        Private columnZDRR_IZNOS As Global.System.Data.DataColumn
        Private columnNEZR_IZNOS As Global.System.Data.DataColumn
        Private columnDJER_IZNOS As Global.System.Data.DataColumn
        Private columnPOR_IZNOS As Global.System.Data.DataColumn
        Private columnBrojRadnika As Global.System.Data.DataColumn
        Private columnBRUTO As Global.System.Data.DataColumn
        Private columnBRUTOY As Global.System.Data.DataColumn
        Private columnBRUTOX As Global.System.Data.DataColumn
        Private columnPIO_DOD_POSTO As Global.System.Data.DataColumn
        Private columnPIO_DOD_IZNOS As Global.System.Data.DataColumn
        Private columnZDR_DOD_POSTO As Global.System.Data.DataColumn
        Private columnZDR_DOD_IZNOS As Global.System.Data.DataColumn
        Private columnVlasnikNaziv As Global.System.Data.DataColumn
        Private columnVlasnikJMB As Global.System.Data.DataColumn
        Private columnVlasnikAdresa As Global.System.Data.DataColumn
        Private columnVlasnikOpcina As Global.System.Data.DataColumn
        Private columnSATI As Global.System.Data.DataColumn
        Private columnSATBOLOVANJE As Global.System.Data.DataColumn
        Private columnDATUMISPLATE As Global.System.Data.DataColumn
        Private columnDATUMISPLATEKOCKICE As Global.System.Data.DataColumn
        Private columnF20A_STOPA As Global.System.Data.DataColumn
        Private columnF20A_IZNOS As Global.System.Data.DataColumn
        Private columnF21A_STOPA As Global.System.Data.DataColumn
        Private columnF21A_IZNOS As Global.System.Data.DataColumn
        Private columnF22A_IZNOS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ZDR_DOD_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDR_DOD_IZNOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VlasnikNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlasnikNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VlasnikJMBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlasnikJMB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VlasnikAdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlasnikAdresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VlasnikOpcinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlasnikOpcina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SATIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SATBOLOVANJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATBOLOVANJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DATUMISPLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUMISPLATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DATUMISPLATEKOCKICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUMISPLATEKOCKICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F20A_STOPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF20A_STOPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F20A_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF20A_IZNOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F21A_STOPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF21A_STOPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F21A_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF21A_IZNOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property F22A_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF22A_IZNOS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SpecifikacijaFBiHRow
            Get
                Return CType(Me.Rows(index),SpecifikacijaFBiHRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SpecifikacijaFBiHRowChanging As SpecifikacijaFBiHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SpecifikacijaFBiHRowChanged As SpecifikacijaFBiHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SpecifikacijaFBiHRowDeleting As SpecifikacijaFBiHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SpecifikacijaFBiHRowDeleted As SpecifikacijaFBiHRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSpecifikacijaFBiHRow(ByVal row As SpecifikacijaFBiHRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSpecifikacijaFBiHRow( _
                    ByVal PLZ_ID As Integer,  _
                    ByVal PIOF_POSTO As Decimal,  _
                    ByVal ZDRF_POSTO As Decimal,  _
                    ByVal NEZF_POSTO As Decimal,  _
                    ByVal PIOR_POSTO As Decimal,  _
                    ByVal ZDRR_POSTO As Decimal,  _
                    ByVal NEZR_POSTO As Decimal,  _
                    ByVal POREZ_POSTO As Decimal,  _
                    ByVal PIOF_IZNOS As Decimal,  _
                    ByVal ZDRF_IZNOS As Decimal,  _
                    ByVal NEZF_IZNOS As Decimal,  _
                    ByVal POREZN_IZNOS As Decimal,  _
                    ByVal POREZV_IZNOS As Decimal,  _
                    ByVal PIOR_IZNOS As Decimal,  _
                    ByVal ZDRR_IZNOS As Decimal,  _
                    ByVal NEZR_IZNOS As Decimal,  _
                    ByVal DJER_IZNOS As Decimal,  _
                    ByVal POR_IZNOS As Decimal,  _
                    ByVal BrojRadnika As Short,  _
                    ByVal BRUTO As Decimal,  _
                    ByVal BRUTOY As Decimal,  _
                    ByVal BRUTOX As Decimal,  _
                    ByVal PIO_DOD_POSTO As Decimal,  _
                    ByVal PIO_DOD_IZNOS As Decimal,  _
                    ByVal ZDR_DOD_POSTO As Decimal,  _
                    ByVal ZDR_DOD_IZNOS As Decimal,  _
                    ByVal VlasnikNaziv As String,  _
                    ByVal VlasnikJMB As String,  _
                    ByVal VlasnikAdresa As String,  _
                    ByVal VlasnikOpcina As String,  _
                    ByVal SATI As Decimal,  _
                    ByVal SATBOLOVANJE As Decimal,  _
                    ByVal DATUMISPLATE As Date,  _
                    ByVal DATUMISPLATEKOCKICE As String,  _
                    ByVal F20A_STOPA As Decimal,  _
                    ByVal F20A_IZNOS As Decimal,  _
                    ByVal F21A_STOPA As Decimal,  _
                    ByVal F21A_IZNOS As Decimal,  _
                    ByVal F22A_IZNOS As Decimal) As SpecifikacijaFBiHRow
            Dim rowSpecifikacijaFBiHRow As SpecifikacijaFBiHRow = CType(Me.NewRow,SpecifikacijaFBiHRow)
            Dim columnValuesArray() As Object = New Object() {PLZ_ID, PIOF_POSTO, ZDRF_POSTO, NEZF_POSTO, PIOR_POSTO, ZDRR_POSTO, NEZR_POSTO, POREZ_POSTO, PIOF_IZNOS, ZDRF_IZNOS, NEZF_IZNOS, POREZN_IZNOS, POREZV_IZNOS, PIOR_IZNOS, ZDRR_IZNOS, NEZR_IZNOS, DJER_IZNOS, POR_IZNOS, BrojRadnika, BRUTO, BRUTOY, BRUTOX, PIO_DOD_POSTO, PIO_DOD_IZNOS, ZDR_DOD_POSTO, ZDR_DOD_IZNOS, VlasnikNaziv, VlasnikJMB, VlasnikAdresa, VlasnikOpcina, SATI, SATBOLOVANJE, DATUMISPLATE, DATUMISPLATEKOCKICE, F20A_STOPA, F20A_IZNOS, F21A_STOPA, F21A_IZNOS, F22A_IZNOS}
            rowSpecifikacijaFBiHRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSpecifikacijaFBiHRow)
            Return rowSpecifikacijaFBiHRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecifikacijaFBiHDataTable = CType(MyBase.Clone,SpecifikacijaFBiHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecifikacijaFBiHDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPLZ_ID = MyBase.Columns("PLZ_ID")
            Me.columnPIOF_POSTO = MyBase.Columns("PIOF_POSTO")
            Me.columnZDRF_POSTO = MyBase.Columns("ZDRF_POSTO")
            Me.columnNEZF_POSTO = MyBase.Columns("NEZF_POSTO")
            Me.columnPIOR_POSTO = MyBase.Columns("PIOR_POSTO")
            Me.columnZDRR_POSTO = MyBase.Columns("ZDRR_POSTO")
            Me.columnNEZR_POSTO = MyBase.Columns("NEZR_POSTO")
            Me.columnPOREZ_POSTO = MyBase.Columns("POREZ_POSTO")
            Me.columnPIOF_IZNOS = MyBase.Columns("PIOF_IZNOS")
            Me.columnZDRF_IZNOS = MyBase.Columns("ZDRF_IZNOS")
            Me.columnNEZF_IZNOS = MyBase.Columns("NEZF_IZNOS")
            Me.columnPOREZN_IZNOS = MyBase.Columns("POREZN_IZNOS")
            Me.columnPOREZV_IZNOS = MyBase.Columns("POREZV_IZNOS")
            Me.columnPIOR_IZNOS = MyBase.Columns("PIOR_IZNOS")
            Me.columnZDRR_IZNOS = MyBase.Columns("ZDRR_IZNOS")
            Me.columnNEZR_IZNOS = MyBase.Columns("NEZR_IZNOS")
            Me.columnDJER_IZNOS = MyBase.Columns("DJER_IZNOS")
            Me.columnPOR_IZNOS = MyBase.Columns("POR_IZNOS")
            Me.columnBrojRadnika = MyBase.Columns("BrojRadnika")
            Me.columnBRUTO = MyBase.Columns("BRUTO")
            Me.columnBRUTOY = MyBase.Columns("BRUTOY")
            Me.columnBRUTOX = MyBase.Columns("BRUTOX")
            Me.columnPIO_DOD_POSTO = MyBase.Columns("PIO_DOD_POSTO")
            Me.columnPIO_DOD_IZNOS = MyBase.Columns("PIO_DOD_IZNOS")
            Me.columnZDR_DOD_POSTO = MyBase.Columns("ZDR_DOD_POSTO")
            Me.columnZDR_DOD_IZNOS = MyBase.Columns("ZDR_DOD_IZNOS")
            Me.columnVlasnikNaziv = MyBase.Columns("VlasnikNaziv")
            Me.columnVlasnikJMB = MyBase.Columns("VlasnikJMB")
            Me.columnVlasnikAdresa = MyBase.Columns("VlasnikAdresa")
            Me.columnVlasnikOpcina = MyBase.Columns("VlasnikOpcina")
            Me.columnSATI = MyBase.Columns("SATI")
            Me.columnSATBOLOVANJE = MyBase.Columns("SATBOLOVANJE")
            Me.columnDATUMISPLATE = MyBase.Columns("DATUMISPLATE")
            Me.columnDATUMISPLATEKOCKICE = MyBase.Columns("DATUMISPLATEKOCKICE")
            Me.columnF20A_STOPA = MyBase.Columns("F20A_STOPA")
            Me.columnF20A_IZNOS = MyBase.Columns("F20A_IZNOS")
            Me.columnF21A_STOPA = MyBase.Columns("F21A_STOPA")
            Me.columnF21A_IZNOS = MyBase.Columns("F21A_IZNOS")
            Me.columnF22A_IZNOS = MyBase.Columns("F22A_IZNOS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPLZ_ID = New Global.System.Data.DataColumn("PLZ_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ_ID)
            Me.columnPIOF_POSTO = New Global.System.Data.DataColumn("PIOF_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIOF_POSTO)
            Me.columnZDRF_POSTO = New Global.System.Data.DataColumn("ZDRF_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDRF_POSTO)
            Me.columnNEZF_POSTO = New Global.System.Data.DataColumn("NEZF_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEZF_POSTO)
            Me.columnPIOR_POSTO = New Global.System.Data.DataColumn("PIOR_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIOR_POSTO)
            Me.columnZDRR_POSTO = New Global.System.Data.DataColumn("ZDRR_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDRR_POSTO)
            Me.columnNEZR_POSTO = New Global.System.Data.DataColumn("NEZR_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEZR_POSTO)
            Me.columnPOREZ_POSTO = New Global.System.Data.DataColumn("POREZ_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZ_POSTO)
            Me.columnPIOF_IZNOS = New Global.System.Data.DataColumn("PIOF_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIOF_IZNOS)
            Me.columnZDRF_IZNOS = New Global.System.Data.DataColumn("ZDRF_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDRF_IZNOS)
            Me.columnNEZF_IZNOS = New Global.System.Data.DataColumn("NEZF_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEZF_IZNOS)
            Me.columnPOREZN_IZNOS = New Global.System.Data.DataColumn("POREZN_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZN_IZNOS)
            Me.columnPOREZV_IZNOS = New Global.System.Data.DataColumn("POREZV_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZV_IZNOS)
            Me.columnPIOR_IZNOS = New Global.System.Data.DataColumn("PIOR_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIOR_IZNOS)
            Me.columnZDRR_IZNOS = New Global.System.Data.DataColumn("ZDRR_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDRR_IZNOS)
            Me.columnNEZR_IZNOS = New Global.System.Data.DataColumn("NEZR_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEZR_IZNOS)
            Me.columnDJER_IZNOS = New Global.System.Data.DataColumn("DJER_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDJER_IZNOS)
            Me.columnPOR_IZNOS = New Global.System.Data.DataColumn("POR_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_IZNOS)
            Me.columnBrojRadnika = New Global.System.Data.DataColumn("BrojRadnika", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojRadnika)
            Me.columnBRUTO = New Global.System.Data.DataColumn("BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRUTO)
            Me.columnBRUTOY = New Global.System.Data.DataColumn("BRUTOY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRUTOY)
            Me.columnBRUTOX = New Global.System.Data.DataColumn("BRUTOX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRUTOX)
            Me.columnPIO_DOD_POSTO = New Global.System.Data.DataColumn("PIO_DOD_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIO_DOD_POSTO)
            Me.columnPIO_DOD_IZNOS = New Global.System.Data.DataColumn("PIO_DOD_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIO_DOD_IZNOS)
            Me.columnZDR_DOD_POSTO = New Global.System.Data.DataColumn("ZDR_DOD_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDR_DOD_POSTO)
            Me.columnZDR_DOD_IZNOS = New Global.System.Data.DataColumn("ZDR_DOD_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDR_DOD_IZNOS)
            Me.columnVlasnikNaziv = New Global.System.Data.DataColumn("VlasnikNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlasnikNaziv)
            Me.columnVlasnikJMB = New Global.System.Data.DataColumn("VlasnikJMB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlasnikJMB)
            Me.columnVlasnikAdresa = New Global.System.Data.DataColumn("VlasnikAdresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlasnikAdresa)
            Me.columnVlasnikOpcina = New Global.System.Data.DataColumn("VlasnikOpcina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlasnikOpcina)
            Me.columnSATI = New Global.System.Data.DataColumn("SATI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATI)
            Me.columnSATBOLOVANJE = New Global.System.Data.DataColumn("SATBOLOVANJE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATBOLOVANJE)
            Me.columnDATUMISPLATE = New Global.System.Data.DataColumn("DATUMISPLATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUMISPLATE)
            Me.columnDATUMISPLATEKOCKICE = New Global.System.Data.DataColumn("DATUMISPLATEKOCKICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUMISPLATEKOCKICE)
            Me.columnF20A_STOPA = New Global.System.Data.DataColumn("F20A_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF20A_STOPA)
            Me.columnF20A_IZNOS = New Global.System.Data.DataColumn("F20A_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF20A_IZNOS)
            Me.columnF21A_STOPA = New Global.System.Data.DataColumn("F21A_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF21A_STOPA)
            Me.columnF21A_IZNOS = New Global.System.Data.DataColumn("F21A_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF21A_IZNOS)
            Me.columnF22A_IZNOS = New Global.System.Data.DataColumn("F22A_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF22A_IZNOS)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSpecifikacijaFBiHRow() As SpecifikacijaFBiHRow
            Return CType(Me.NewRow,SpecifikacijaFBiHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecifikacijaFBiHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecifikacijaFBiHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SpecifikacijaFBiHRowChanged(Me, New SpecifikacijaFBiHRowChangeEvent(CType(e.Row,SpecifikacijaFBiHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SpecifikacijaFBiHRowChanging(Me, New SpecifikacijaFBiHRowChangeEvent(CType(e.Row,SpecifikacijaFBiHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SpecifikacijaFBiHRowDeleted(Me, New SpecifikacijaFBiHRowChangeEvent(CType(e.Row,SpecifikacijaFBiHRow), e.Action))
        End Sub
        
    End Class
    
End Class
