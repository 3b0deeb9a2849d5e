Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArticoliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostoMedio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.CostoMedioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostoMedio' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.CostoMedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pdf() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.PdfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pdf' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.PdfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Immagine() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ImmagineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Immagine' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ImmagineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UMMovimenti() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.UMMovimentiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UMMovimenti' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.UMMovimentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UMInventario() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.UMInventarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UMInventario' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.UMInventarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsUMIntera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.IsUMInteraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsUMIntera' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.IsUMInteraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UMFattoreConversione() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.UMFattoreConversioneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UMFattoreConversione' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.UMFattoreConversioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsComposto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.IsCompostoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsComposto' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.IsCompostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsInternet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.IsInternetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsInternet' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.IsInternetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAttivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.IsAttivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAttivo' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.IsAttivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeCategoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.NomeCategoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomeCategoria' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.NomeCategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeGruppo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.NomeGruppoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomeGruppo' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.NomeGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeMarca() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.NomeMarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomeMarca' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.NomeMarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeProduttore() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.NomeProduttoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomeProduttore' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.NomeProduttoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Giacenza() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.GiacenzaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Giacenza' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.GiacenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Disponibili() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.DisponibiliColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disponibili' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.DisponibiliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStamp' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContoVendita() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ContoVenditaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContoVendita' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ContoVenditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContoAquisto() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ContoAquistoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContoAquisto' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ContoAquistoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Impegnati() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ImpegnatiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impegnati' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ImpegnatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ordinati() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.OrdinatiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ordinati' in table 'Articoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.OrdinatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaglieRow() As TaglieRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Taglie_Articoli")),TaglieRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Taglie_Articoli"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepartiRow() As RepartiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Reparti_Articoli")),RepartiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Reparti_Articoli"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProduttoriRow() As ProduttoriRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Produttori_Articoli")),ProduttoriRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Produttori_Articoli"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarcheRow() As MarcheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Marche_Articoli")),MarcheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Marche_Articoli"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GruppiMerceologiciRow() As GruppiMerceologiciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GruppiMerceologici_Articoli")),GruppiMerceologiciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GruppiMerceologici_Articoli"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContiRowByFK_Conti_ArticoliVendita() As ContiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Conti_ArticoliVendita")),ContiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Conti_ArticoliVendita"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContiRowByFK_Conti_ArticoliAcquisto() As ContiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Conti_ArticoliAcquisto")),ContiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Conti_ArticoliAcquisto"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARow() As CausaliIVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_Articoli")),CausaliIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_Articoli"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategorieMerceologicheRow() As CategorieMerceologicheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CategorieMerceologiche_Articoli")),CategorieMerceologicheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CategorieMerceologiche_Articoli"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdCategoriaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.IdCategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdCategoriaNull()
            Me(Me.tableArticoli.IdCategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdGruppoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.IdGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdGruppoNull()
            Me(Me.tableArticoli.IdGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdCausaleIVANull() As Boolean
            Return Me.IsNull(Me.tableArticoli.IdCausaleIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdCausaleIVANull()
            Me(Me.tableArticoli.IdCausaleIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdTagliaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.IdTagliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdTagliaNull()
            Me(Me.tableArticoli.IdTagliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdMarcaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.IdMarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdMarcaNull()
            Me(Me.tableArticoli.IdMarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdProduttoreNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.IdProduttoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdProduttoreNull()
            Me(Me.tableArticoli.IdProduttoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdRepartoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.IdRepartoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdRepartoNull()
            Me(Me.tableArticoli.IdRepartoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdContoVenditaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.IdContoVenditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdContoVenditaNull()
            Me(Me.tableArticoli.IdContoVenditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdContoAcquistoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.IdContoAcquistoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdContoAcquistoNull()
            Me(Me.tableArticoli.IdContoAcquistoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodiceNull()
            Me(Me.tableArticoli.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodiceFornitoreNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.CodiceFornitoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodiceFornitoreNull()
            Me(Me.tableArticoli.CodiceFornitoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodiceProduttoreNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.CodiceProduttoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodiceProduttoreNull()
            Me(Me.tableArticoli.CodiceProduttoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContestoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.ContestoColumn)
        End Function
        
    End Class
    
End Class
