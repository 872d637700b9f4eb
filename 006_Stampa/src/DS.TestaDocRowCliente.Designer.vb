Option Strict Off
Option Explicit On

Partial Public Class DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TestaDocRow
        Inherits Global.System.Data.DataRow
        
        Private tableTestaDoc As TestaDocDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nominativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.NominativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.NominativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrizione' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descrizione2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.Descrizione2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrizione2' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.Descrizione2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RigaNominativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.RigaNominativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RigaNominativo' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.RigaNominativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCod_Documento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.RCod_DocumentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCod_Documento' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.RCod_DocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codice_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.Codice_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codice_Documento' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.Codice_DocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indirizzo' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAP' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.CittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citta' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.CittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cellulare() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.CellulareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cellulare' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.CellulareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.ScontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sconto' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.ScontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteAnagrafica() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.NoteAnagraficaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoteAnagrafica' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.NoteAnagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCodNazionalita() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.RCodNazionalitaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCodNazionalita' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.RCodNazionalitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CittaNascita() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.CittaNascitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CittaNascita' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.CittaNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataNascita() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.DataNascitaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataNascita' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.DataNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sesso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.SessoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sesso' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.SessoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CapNascita() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.CapNascitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapNascita' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.CapNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fido() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.FidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fido' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.FidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvinciaNascita() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.ProvinciaNascitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvinciaNascita' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.ProvinciaNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodFiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.CodFiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFiscale' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.CodFiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonaFisica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.PersonaFisicaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonaFisica' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.PersonaFisicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EsenteIVa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.EsenteIVaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EsenteIVa' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.EsenteIVaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IvaPredefinita() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.IvaPredefinitaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaPredefinita' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.IvaPredefinitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Listino() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.ListinoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Listino' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.ListinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.ClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fornitore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.FornitoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fornitore' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.FornitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trasportatore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.TrasportatoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasportatore' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.TrasportatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Personale() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.PersonaleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personale' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.PersonaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mediatore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.MediatoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mediatore' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.MediatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.AgenteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agente' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.AgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anagrafiche_vettore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.Anagrafiche_vettoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafiche_vettore' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.Anagrafiche_vettoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Username() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.UsernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Username' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Partiva() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.PartivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Partiva' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.PartivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoDdocumento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaDoc.CoDdocumentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoDdocumento' in table 'TestaDoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaDoc.CoDdocumentoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
