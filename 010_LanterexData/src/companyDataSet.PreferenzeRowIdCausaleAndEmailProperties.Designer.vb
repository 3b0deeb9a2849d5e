Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PreferenzeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloAcquistiFattDifferite() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloAcquistiFattDifferiteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloAcquistiFattDifferite' in table 'Preferenze' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloAcquistiFattDifferiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloAcquistiFattAcconto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloAcquistiFattAccontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloAcquistiFattAcconto' in table 'Preferenze' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloAcquistiFattAccontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModelloAcquistiFattProfessionisti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModelloAcquistiFattProfessionistiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModelloAcquistiFattProfessionisti' in table 'Preferenze' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModelloAcquistiFattProfessionistiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleDistinteRiBa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausaleDistinteRiBaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleDistinteRiBa' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausaleDistinteRiBaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleScadenzeClienti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausaleScadenzeClientiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleScadenzeClienti' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausaleScadenzeClientiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleScadenzeFornitori() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausaleScadenzeFornitoriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleScadenzeFornitori' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausaleScadenzeFornitoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleProduzioneComponenti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausaleProduzioneComponentiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleProduzioneComponenti' in table 'Preferenze' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausaleProduzioneComponentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleProduzioneComposti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausaleProduzioneCompostiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleProduzioneComposti' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausaleProduzioneCompostiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleMagazzinoVendita() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausaleMagazzinoVenditaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleMagazzinoVendita' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausaleMagazzinoVenditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleMagazzinoAcquisto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausaleMagazzinoAcquistoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleMagazzinoAcquisto' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausaleMagazzinoAcquistoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VenditeCampo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.VenditeCampo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenditeCampo1' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.VenditeCampo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VenditeCampo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.VenditeCampo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenditeCampo2' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.VenditeCampo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VenditeCampo3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.VenditeCampo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenditeCampo3' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.VenditeCampo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VenditeCampo4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.VenditeCampo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenditeCampo4' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.VenditeCampo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquistiCampo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.AcquistiCampo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquistiCampo1' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.AcquistiCampo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquistiCampo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.AcquistiCampo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquistiCampo2' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.AcquistiCampo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquistiCampo3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.AcquistiCampo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquistiCampo3' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.AcquistiCampo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquistiCampo4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.AcquistiCampo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquistiCampo4' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.AcquistiCampo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GiorniDataSpeciale1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.GiorniDataSpeciale1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GiorniDataSpeciale1' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.GiorniDataSpeciale1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GiorniDataSpeciale2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.GiorniDataSpeciale2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GiorniDataSpeciale2' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.GiorniDataSpeciale2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataSpeciale1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.DataSpeciale1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataSpeciale1' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.DataSpeciale1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataSpeciale2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.DataSpeciale2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataSpeciale2' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.DataSpeciale2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPagatoManuale() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IsPagatoManualeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPagatoManuale' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IsPagatoManualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStamp' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditRegistrazioneOnEmissione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.EditRegistrazioneOnEmissioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditRegistrazioneOnEmissione' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.EditRegistrazioneOnEmissioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleMagazzinoMerci() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausaleMagazzinoMerciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleMagazzinoMerci' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausaleMagazzinoMerciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdMagazzinoMerci() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdMagazzinoMerciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdMagazzinoMerci' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdMagazzinoMerciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdListinoMerci() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdListinoMerciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdListinoMerci' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdListinoMerciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModalitaPagamentoMerci() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdModalitaPagamentoMerciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModalitaPagamentoMerci' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdModalitaPagamentoMerciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdIVADocumenti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdIVADocumentiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdIVADocumenti' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdIVADocumentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdMagazzinoDocumenti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdMagazzinoDocumentiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdMagazzinoDocumenti' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdMagazzinoDocumentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdListinoDocumenti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdListinoDocumentiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdListinoDocumenti' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdListinoDocumentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailBody() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.EmailBodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailBody' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.EmailBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailAutoSend() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.EmailAutoSendColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailAutoSend' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.EmailAutoSendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property http() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.httpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'http' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.httpColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
