Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PreferenzeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SedeAltraLocalità() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SedeAltraLocalitàColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SedeAltraLocalità' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SedeAltraLocalitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SedeAltraCAP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SedeAltraCAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SedeAltraCAP' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SedeAltraCAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SedeAltraProvincia() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SedeAltraProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SedeAltraProvincia' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SedeAltraProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SedeAltraTelefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SedeAltraTelefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SedeAltraTelefono1' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SedeAltraTelefono1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SedeAltraTelefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SedeAltraTelefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SedeAltraTelefono2' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SedeAltraTelefono2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SedeAltraFax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SedeAltraFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SedeAltraFax' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SedeAltraFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartitaIVA() As String
            Get
                If Me.IsPartitaIVANull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePreferenze.PartitaIVAColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePreferenze.PartitaIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegistroImprese() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.RegistroImpreseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistroImprese' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.RegistroImpreseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodiceFiscale() As String
            Get
                If Me.IsCodiceFiscaleNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePreferenze.CodiceFiscaleColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePreferenze.CodiceFiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIA' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.REAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REA' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.REAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPersonaGiuridica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IsPersonaGiuridicaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPersonaGiuridica' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IsPersonaGiuridicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataNascita() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.DataNascitaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataNascita' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.DataNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalitàNascita() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.LocalitàNascitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalitàNascita' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.LocalitàNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProvinciaNascita() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.ProvinciaNascitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvinciaNascita' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.ProvinciaNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sesso() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SessoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sesso' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SessoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Attività() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.AttivitàColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Attività' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.AttivitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoProduzione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.AutoProduzioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoProduzione' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.AutoProduzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Barcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.BarcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barcode' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIvaEsclusa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IsIvaEsclusaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIvaEsclusa' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IsIvaEsclusaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Decimali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.DecimaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Decimali' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.DecimaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BilancioCEE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.BilancioCEEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilancioCEE' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.BilancioCEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditoIVAAnnoPrecedente() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.CreditoIVAAnnoPrecedenteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditoIVAAnnoPrecedente' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.CreditoIVAAnnoPrecedenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UltimaChiusuraIVA() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.UltimaChiusuraIVAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UltimaChiusuraIVA' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.UltimaChiusuraIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeriodoIVA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.PeriodoIVAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodoIVA' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.PeriodoIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PortaECR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.PortaECRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortaECR' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.PortaECRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloVenditeFattAcconto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloVenditeFattAccontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloVenditeFattAcconto' in table 'Preferenze' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloVenditeFattAccontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloVenditeFattDifferite() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloVenditeFattDifferiteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloVenditeFattDifferite' in table 'Preferenze' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloVenditeFattDifferiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloVenditeFattProfessionisti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloVenditeFattProfessionistiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloVenditeFattProfessionisti' in table 'Preferenze' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloVenditeFattProfessionistiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloVenditeFattRicevuteFiscali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloVenditeFattRicevuteFiscaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloVenditeFattRicevuteFiscali' in table 'Preferenze' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloVenditeFattRicevuteFiscaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloVenditeNoteCredito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloVenditeNoteCreditoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloVenditeNoteCredito' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloVenditeNoteCreditoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloVenditeNoteDebito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloVenditeNoteDebitoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloVenditeNoteDebito' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloVenditeNoteDebitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloVenditeFattAccompagnatorie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloVenditeFattAccompagnatorieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloVenditeFattAccompagnatorie' in table 'Preferenze' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloVenditeFattAccompagnatorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloAcquistiNoteDebito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloAcquistiNoteDebitoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloAcquistiNoteDebito' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloAcquistiNoteDebitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloAcquistiNoteCredito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloAcquistiNoteCreditoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloAcquistiNoteCredito' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloAcquistiNoteCreditoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloAcquistiFattAccompagnatorie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloAcquistiFattAccompagnatorieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloAcquistiFattAccompagnatorie' in table 'Preferenze' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloAcquistiFattAccompagnatorieColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
