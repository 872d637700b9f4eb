Option Strict Off
Option Explicit On

Partial Public Class DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TestaDocRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcodCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.RcodClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcodCliente' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.RcodClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Riferimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.RiferimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Riferimento' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.RiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoStampa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TipoStampaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoStampa' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TipoStampaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usoInterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.usoInternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usoInterno' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.usoInternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTImponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TOTImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTImponibile' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TOTImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iVA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.iVA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iVA1' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.iVA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iva2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.Iva2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva2' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.Iva2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iva3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.iva3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iva3' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.iva3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iva4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.iva4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iva4' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.iva4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotIva1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TotIva1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotIva1' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TotIva1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotIVa2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TotIVa2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotIVa2' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TotIVa2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Totiva3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.Totiva3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Totiva3' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.Totiva3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotIVa4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TotIVa4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotIVa4' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TotIVa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotaleFattura() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TotaleFatturaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleFattura' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TotaleFatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTImporto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TOTImportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTImporto' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TOTImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodRicerca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.CodRicercaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodRicerca' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.CodRicercaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stampa_progressivo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.Stampa_progressivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stampa_progressivo' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.Stampa_progressivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcodDDT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.RcodDDTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcodDDT' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.RcodDDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TotIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotIva' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TotIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pagato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.PagatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagato' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.PagatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcodVettore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.RcodVettoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcodVettore' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.RcodVettoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Colli() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.ColliColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colli' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.ColliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpeseSpedizione() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.SpeseSpedizioneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpeseSpedizione' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.SpeseSpedizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AspettoEsterioreBeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.AspettoEsterioreBeniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AspettoEsterioreBeni' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.AspettoEsterioreBeniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrasportoAmezzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TrasportoAmezzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrasportoAmezzo' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TrasportoAmezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sospesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.SospesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sospesa' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.SospesaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcodPagamento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.RcodPagamentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcodPagamento' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.RcodPagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LuogoDestinazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.LuogoDestinazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LuogoDestinazione' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.LuogoDestinazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saldo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.SaldoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saldo' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.SaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CausaleTrasporto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.CausaleTrasportoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CausaleTrasporto' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.CausaleTrasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercSconto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.PercScontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercSconto' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.PercScontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ToTSconto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.ToTScontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToTSconto' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.ToTScontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercScorporoIva1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.PercScorporoIva1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercScorporoIva1' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.PercScorporoIva1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercScorporoIva2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.PercScorporoIva2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercScorporoIva2' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.PercScorporoIva2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercScorporoIva3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.PercScorporoIva3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercScorporoIva3' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.PercScorporoIva3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScorporoIva1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.ScorporoIva1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScorporoIva1' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.ScorporoIva1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
