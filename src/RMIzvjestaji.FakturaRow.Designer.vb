Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FakturaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ARTIKAL_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ARTIKAL_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKAL_SIFRA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ARTIKAL_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ARTIKAL_BARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ARTIKAL_BARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKAL_BARKOD' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ARTIKAL_BARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ARTIKAL_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ARTIKAL_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKAL_NAZIV' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ARTIKAL_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ARTIKAL_NAZIV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ARTIKAL_NAZIV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKAL_NAZIV2' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ARTIKAL_NAZIV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ARTIKAL_JM() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ARTIKAL_JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKAL_JM' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ARTIKAL_JMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ARTIKAL_KAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ARTIKAL_KATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKAL_KAT' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ARTIKAL_KATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ARTIKAL_GRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ARTIKAL_GRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKAL_GRUPA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ARTIKAL_GRUPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KOL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.KOLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOL' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.KOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NACIN_PRODAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.NACIN_PRODAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NACIN_PRODAJE' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.NACIN_PRODAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.NCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NC' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.NCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MARZA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.MARZAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARZA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.MARZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CIJENABEZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.CIJENABEZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIJENABEZ' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.CIJENABEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CIJENASA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.CIJENASAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIJENASA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.CIJENASAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CIJENAPOPUSTBEZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.CIJENAPOPUSTBEZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIJENAPOPUSTBEZ' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.CIJENAPOPUSTBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CIJENAPOPUSTSA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.CIJENAPOPUSTSAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIJENAPOPUSTSA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.CIJENAPOPUSTSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POPUSTPOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.POPUSTPOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUSTPOS' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.POPUSTPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POPUST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.POPUSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUST' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.POPUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POPUSTPOSRACUNICA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.POPUSTPOSRACUNICAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUSTPOSRACUNICA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.POPUSTPOSRACUNICAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POPUSTOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.POPUSTOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUSTOPIS' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.POPUSTOPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TARIFA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.TARIFAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIFA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.TARIFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POREZPOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.POREZPOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZPOS' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.POREZPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POREZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.POREZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZ' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.POREZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IZJAVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.IZJAVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZJAVA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.IZJAVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IZNOSBEZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.IZNOSBEZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZNOSBEZ' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.IZNOSBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IZNOSSA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.IZNOSSAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZNOSSA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.IZNOSSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SERBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.SERBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERBR' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.SERBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GARANCIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.GARANCIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GARANCIJA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.GARANCIJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ROKISPORUKE() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ROKISPORUKEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROKISPORUKE' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ROKISPORUKEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ROKTRAJANJA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.ROKTRAJANJAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROKTRAJANJA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.ROKTRAJANJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DODATNIOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.DODATNIOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DODATNIOPIS' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.DODATNIOPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POREZ_PRECIZNI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.POREZ_PRECIZNIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZ_PRECIZNI' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.POREZ_PRECIZNIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KONTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.KONTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KONTO' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.KONTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.RBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBR' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.RBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNB() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.PNBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNB' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.PNBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OSNOVICA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.OSNOVICAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSNOVICA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.OSNOVICAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POPUST_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.POPUST_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POPUST_IZNOS' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.POPUST_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UPLATA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.UPLATAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPLATA' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.UPLATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KOMERCIJALIST_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.KOMERCIJALIST_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOMERCIJALIST_NAZIV' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.KOMERCIJALIST_NAZIVColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
