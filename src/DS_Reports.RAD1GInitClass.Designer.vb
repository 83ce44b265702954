Option Strict Off
Option Explicit On

Partial Public Class DS_Reports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RAD1GDataTable
        Inherits Global.System.Data.TypedTableBase(Of RAD1GRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOBRJED = New Global.System.Data.DataColumn("OBRJED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBRJED)
            Me.columnOBRJEDJIB = New Global.System.Data.DataColumn("OBRJEDJIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBRJEDJIB)
            Me.columnOPCINA = New Global.System.Data.DataColumn("OPCINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA)
            Me.columnADRESA = New Global.System.Data.DataColumn("ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESA)
            Me.columnKANTON = New Global.System.Data.DataColumn("KANTON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKANTON)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL)
            Me.columnPERIOD = New Global.System.Data.DataColumn("PERIOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIOD)
            Me.columnGRUPA = New Global.System.Data.DataColumn("GRUPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA)
            Me.columnF11 = New Global.System.Data.DataColumn("F11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF11)
            Me.columnF12 = New Global.System.Data.DataColumn("F12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF12)
            Me.columnF13 = New Global.System.Data.DataColumn("F13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF13)
            Me.columnF14 = New Global.System.Data.DataColumn("F14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF14)
            Me.columnF11Z = New Global.System.Data.DataColumn("F11Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF11Z)
            Me.columnF12Z = New Global.System.Data.DataColumn("F12Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF12Z)
            Me.columnF13Z = New Global.System.Data.DataColumn("F13Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF13Z)
            Me.columnF14Z = New Global.System.Data.DataColumn("F14Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF14Z)
            Me.columnGODINA = New Global.System.Data.DataColumn("GODINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGODINA)
            Me.columnF21 = New Global.System.Data.DataColumn("F21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF21)
            Me.columnF22 = New Global.System.Data.DataColumn("F22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF22)
            Me.columnF23 = New Global.System.Data.DataColumn("F23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF23)
            Me.columnF24 = New Global.System.Data.DataColumn("F24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF24)
            Me.columnF21Z = New Global.System.Data.DataColumn("F21Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF21Z)
            Me.columnF22Z = New Global.System.Data.DataColumn("F22Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF22Z)
            Me.columnF23Z = New Global.System.Data.DataColumn("F23Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF23Z)
            Me.columnF24Z = New Global.System.Data.DataColumn("F24Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF24Z)
            Me.columnF31 = New Global.System.Data.DataColumn("F31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF31)
            Me.columnF32 = New Global.System.Data.DataColumn("F32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF32)
            Me.columnF33 = New Global.System.Data.DataColumn("F33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF33)
            Me.columnF34 = New Global.System.Data.DataColumn("F34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF34)
            Me.columnF31Z = New Global.System.Data.DataColumn("F31Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF31Z)
            Me.columnF32Z = New Global.System.Data.DataColumn("F32Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF32Z)
            Me.columnF33Z = New Global.System.Data.DataColumn("F33Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF33Z)
            Me.columnF34Z = New Global.System.Data.DataColumn("F34Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF34Z)
            Me.columnF51 = New Global.System.Data.DataColumn("F51", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF51)
            Me.columnF52 = New Global.System.Data.DataColumn("F52", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF52)
            Me.columnF53 = New Global.System.Data.DataColumn("F53", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF53)
            Me.columnF54 = New Global.System.Data.DataColumn("F54", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF54)
            Me.columnF55 = New Global.System.Data.DataColumn("F55", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF55)
            Me.columnF56 = New Global.System.Data.DataColumn("F56", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF56)
            Me.columnF57 = New Global.System.Data.DataColumn("F57", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF57)
            Me.columnF58 = New Global.System.Data.DataColumn("F58", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF58)
            Me.columnF59 = New Global.System.Data.DataColumn("F59", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF59)
            Me.columnF510 = New Global.System.Data.DataColumn("F510", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF510)
            Me.columnF511 = New Global.System.Data.DataColumn("F511", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF511)
            Me.columnF51Z = New Global.System.Data.DataColumn("F51Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF51Z)
            Me.columnF52Z = New Global.System.Data.DataColumn("F52Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF52Z)
            Me.columnF53Z = New Global.System.Data.DataColumn("F53Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF53Z)
            Me.columnF54Z = New Global.System.Data.DataColumn("F54Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF54Z)
            Me.columnF55Z = New Global.System.Data.DataColumn("F55Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF55Z)
            Me.columnF56Z = New Global.System.Data.DataColumn("F56Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF56Z)
            Me.columnF57Z = New Global.System.Data.DataColumn("F57Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF57Z)
            Me.columnF58Z = New Global.System.Data.DataColumn("F58Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF58Z)
            Me.columnF59Z = New Global.System.Data.DataColumn("F59Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF59Z)
            Me.columnF510Z = New Global.System.Data.DataColumn("F510Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF510Z)
            Me.columnF511Z = New Global.System.Data.DataColumn("F511Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF511Z)
            Me.columnF512 = New Global.System.Data.DataColumn("F512", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF512)
            Me.columnF512Z = New Global.System.Data.DataColumn("F512Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF512Z)
            Me.columnF41 = New Global.System.Data.DataColumn("F41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF41)
            Me.columnF42 = New Global.System.Data.DataColumn("F42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF42)
            Me.columnF43 = New Global.System.Data.DataColumn("F43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF43)
            Me.columnF44 = New Global.System.Data.DataColumn("F44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF44)
            Me.columnF45 = New Global.System.Data.DataColumn("F45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF45)
            Me.columnF46 = New Global.System.Data.DataColumn("F46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF46)
            Me.columnF47 = New Global.System.Data.DataColumn("F47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF47)
            Me.columnF48 = New Global.System.Data.DataColumn("F48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48)
            Me.columnF49 = New Global.System.Data.DataColumn("F49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF49)
            Me.columnF410 = New Global.System.Data.DataColumn("F410", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF410)
            Me.columnF411 = New Global.System.Data.DataColumn("F411", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF411)
            Me.columnF41Z = New Global.System.Data.DataColumn("F41Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF41Z)
            Me.columnF42Z = New Global.System.Data.DataColumn("F42Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF42Z)
            Me.columnF43Z = New Global.System.Data.DataColumn("F43Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF43Z)
            Me.columnF44Z = New Global.System.Data.DataColumn("F44Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF44Z)
            Me.columnF45Z = New Global.System.Data.DataColumn("F45Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF45Z)
            Me.columnF46Z = New Global.System.Data.DataColumn("F46Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF46Z)
            Me.columnF47Z = New Global.System.Data.DataColumn("F47Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF47Z)
            Me.columnF48Z = New Global.System.Data.DataColumn("F48Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48Z)
            Me.columnF49Z = New Global.System.Data.DataColumn("F49Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF49Z)
            Me.columnF410Z = New Global.System.Data.DataColumn("F410Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF410Z)
            Me.columnF411Z = New Global.System.Data.DataColumn("F411Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF411Z)
            Me.columnF61 = New Global.System.Data.DataColumn("F61", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF61)
            Me.columnF62 = New Global.System.Data.DataColumn("F62", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF62)
            Me.columnF63 = New Global.System.Data.DataColumn("F63", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF63)
            Me.columnF64 = New Global.System.Data.DataColumn("F64", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF64)
            Me.columnF65 = New Global.System.Data.DataColumn("F65", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF65)
            Me.columnF66 = New Global.System.Data.DataColumn("F66", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF66)
            Me.columnF67 = New Global.System.Data.DataColumn("F67", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF67)
            Me.columnF68 = New Global.System.Data.DataColumn("F68", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF68)
            Me.columnF69 = New Global.System.Data.DataColumn("F69", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF69)
            Me.columnF610 = New Global.System.Data.DataColumn("F610", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF610)
            Me.columnF611 = New Global.System.Data.DataColumn("F611", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF611)
            Me.columnF612 = New Global.System.Data.DataColumn("F612", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF612)
            Me.columnF613 = New Global.System.Data.DataColumn("F613", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF613)
            Me.columnF614 = New Global.System.Data.DataColumn("F614", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF614)
            Me.columnF615 = New Global.System.Data.DataColumn("F615", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF615)
            Me.columnF616 = New Global.System.Data.DataColumn("F616", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF616)
            Me.columnF71A = New Global.System.Data.DataColumn("F71A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF71A)
            Me.columnF72A = New Global.System.Data.DataColumn("F72A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF72A)
            Me.columnF73A = New Global.System.Data.DataColumn("F73A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF73A)
            Me.columnF74A = New Global.System.Data.DataColumn("F74A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF74A)
            Me.columnF75A = New Global.System.Data.DataColumn("F75A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF75A)
            Me.columnF76A = New Global.System.Data.DataColumn("F76A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF76A)
            Me.columnF77A = New Global.System.Data.DataColumn("F77A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF77A)
            Me.columnF78A = New Global.System.Data.DataColumn("F78A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF78A)
            Me.columnF79A = New Global.System.Data.DataColumn("F79A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF79A)
            Me.columnF710A = New Global.System.Data.DataColumn("F710A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF710A)
            Me.columnF711A = New Global.System.Data.DataColumn("F711A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF711A)
            Me.columnF71B = New Global.System.Data.DataColumn("F71B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF71B)
            Me.columnF72B = New Global.System.Data.DataColumn("F72B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF72B)
            Me.columnF73B = New Global.System.Data.DataColumn("F73B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF73B)
            Me.columnF74B = New Global.System.Data.DataColumn("F74B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF74B)
            Me.columnF75B = New Global.System.Data.DataColumn("F75B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF75B)
            Me.columnF76B = New Global.System.Data.DataColumn("F76B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF76B)
            Me.columnF77B = New Global.System.Data.DataColumn("F77B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF77B)
            Me.columnF78B = New Global.System.Data.DataColumn("F78B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF78B)
            Me.columnF79B = New Global.System.Data.DataColumn("F79B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF79B)
            Me.columnF710B = New Global.System.Data.DataColumn("F710B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF710B)
            Me.columnF711B = New Global.System.Data.DataColumn("F711B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF711B)
            Me.columnF71C = New Global.System.Data.DataColumn("F71C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF71C)
            Me.columnF72C = New Global.System.Data.DataColumn("F72C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF72C)
            Me.columnF73C = New Global.System.Data.DataColumn("F73C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF73C)
            Me.columnF74C = New Global.System.Data.DataColumn("F74C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF74C)
            Me.columnF75C = New Global.System.Data.DataColumn("F75C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF75C)
            Me.columnF76C = New Global.System.Data.DataColumn("F76C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF76C)
            Me.columnF77C = New Global.System.Data.DataColumn("F77C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF77C)
            Me.columnF78C = New Global.System.Data.DataColumn("F78C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF78C)
            Me.columnF79C = New Global.System.Data.DataColumn("F79C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF79C)
            Me.columnF710C = New Global.System.Data.DataColumn("F710C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF710C)
            Me.columnF711C = New Global.System.Data.DataColumn("F711C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF711C)
            Me.columnF71D = New Global.System.Data.DataColumn("F71D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF71D)
            Me.columnF72D = New Global.System.Data.DataColumn("F72D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF72D)
            Me.columnF73D = New Global.System.Data.DataColumn("F73D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF73D)
            Me.columnF74D = New Global.System.Data.DataColumn("F74D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF74D)
            Me.columnF75D = New Global.System.Data.DataColumn("F75D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF75D)
            Me.columnF76D = New Global.System.Data.DataColumn("F76D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF76D)
            Me.columnF77D = New Global.System.Data.DataColumn("F77D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF77D)
            Me.columnF78D = New Global.System.Data.DataColumn("F78D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF78D)
            Me.columnF79D = New Global.System.Data.DataColumn("F79D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF79D)
            Me.columnF710D = New Global.System.Data.DataColumn("F710D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF710D)
            Me.columnF711D = New Global.System.Data.DataColumn("F711D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF711D)
            Me.columnSTANJEPRE = New Global.System.Data.DataColumn("STANJEPRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTANJEPRE)
            Me.columnSTANJETEK = New Global.System.Data.DataColumn("STANJETEK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTANJETEK)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRAD1GRow() As RAD1GRow
            Return CType(Me.NewRow,RAD1GRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RAD1GRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RAD1GRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RAD1GRowChangedEvent) Is Nothing) Then
                RaiseEvent RAD1GRowChanged(Me, New RAD1GRowChangeEvent(CType(e.Row,RAD1GRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RAD1GRowChangingEvent) Is Nothing) Then
                RaiseEvent RAD1GRowChanging(Me, New RAD1GRowChangeEvent(CType(e.Row,RAD1GRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RAD1GRowDeletedEvent) Is Nothing) Then
                RaiseEvent RAD1GRowDeleted(Me, New RAD1GRowChangeEvent(CType(e.Row,RAD1GRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RAD1GRowDeletingEvent) Is Nothing) Then
                RaiseEvent RAD1GRowDeleting(Me, New RAD1GRowChangeEvent(CType(e.Row,RAD1GRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRAD1GRow(ByVal row As RAD1GRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Reports = New DS_Reports()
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
            attribute2.FixedValue = "RAD1GDataTable"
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
    
End Class
