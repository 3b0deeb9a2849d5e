Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaBIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BancaBICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaBIC' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BancaBICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiferimentoAmministrazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.RiferimentoAmministrazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiferimentoAmministrazione' in table 'Documenti' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.RiferimentoAmministrazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BonusFiscalePercentuale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BonusFiscalePercentualeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusFiscalePercentuale' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BonusFiscalePercentualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BonusFiscaleCausale() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BonusFiscaleCausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusFiscaleCausale' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BonusFiscaleCausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BonusFiscaleImporto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BonusFiscaleImportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusFiscaleImporto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BonusFiscaleImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataOrdinePA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DataOrdinePAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataOrdinePA' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DataOrdinePAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARowByFK_CausaliIVA_IVACassaPrevidenziale() As CausaliIVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_IVACassaPrevidenziale")),CausaliIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_IVACassaPrevidenziale"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARowByFK_CausaliIVA_Documenti4() As CausaliIVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_Documenti4")),CausaliIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_Documenti4"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARowByFK_CausaliIVA_Documenti3() As CausaliIVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_Documenti3")),CausaliIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_Documenti3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARowByFK_CausaliIVA_Documenti2() As CausaliIVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_Documenti2")),CausaliIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_Documenti2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARowByFK_CausaliIVA_Documenti1() As CausaliIVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_Documenti1")),CausaliIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_Documenti1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliMagazzinoRow() As CausaliMagazzinoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliMagazzino_Documenti")),CausaliMagazzinoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliMagazzino_Documenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValuteRow() As ValuteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Valute_Documenti")),ValuteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Valute_Documenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModelliRow() As ModelliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Modelli_Documenti")),ModelliRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Modelli_Documenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndirizziRow() As IndirizziRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Indirizzi_Documenti")),IndirizziRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Indirizzi_Documenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnagraficheRowByFK_Anagrafiche_Documenti2() As AnagraficheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Anagrafiche_Documenti2")),AnagraficheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Anagrafiche_Documenti2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PagamentiRow() As PagamentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Pagamenti_Documenti")),PagamentiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Pagamenti_Documenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnagraficheRowByFK_Anagrafiche_Documenti1() As AnagraficheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Anagrafiche_Documenti1")),AnagraficheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Anagrafiche_Documenti1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliDocumentiRow() As CausaliDocumentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliDocumenti_Documenti")),CausaliDocumentiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliDocumenti_Documenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnagraficheRowByFK_Anagrafiche_Documenti() As AnagraficheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Anagrafiche_Documenti")),AnagraficheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Anagrafiche_Documenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipiDocumentoRow() As TipiDocumentoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TipiDocumento_Documenti")),TipiDocumentoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TipiDocumento_Documenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdAnagraficaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdAnagraficaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdAnagraficaNull()
            Me(Me.tableDocumenti.IdAnagraficaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdCausaleDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdCausaleDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdCausaleDocumentoNull()
            Me(Me.tableDocumenti.IdCausaleDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdAgenteNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdAgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdAgenteNull()
            Me(Me.tableDocumenti.IdAgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdPagamentoNull()
            Me(Me.tableDocumenti.IdPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdVettoreNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdVettoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdVettoreNull()
            Me(Me.tableDocumenti.IdVettoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdIVACassaPrevidenzialeNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdIVACassaPrevidenzialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdIVACassaPrevidenzialeNull()
            Me(Me.tableDocumenti.IdIVACassaPrevidenzialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdDestinazioneNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdDestinazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdDestinazioneNull()
            Me(Me.tableDocumenti.IdDestinazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdModelloNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdModelloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdModelloNull()
            Me(Me.tableDocumenti.IdModelloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdValutaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdValutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdValutaNull()
            Me(Me.tableDocumenti.IdValutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdCausaleMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdCausaleMagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdCausaleMagazzinoNull()
            Me(Me.tableDocumenti.IdCausaleMagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdIVA1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdIVA1Null()
            Me(Me.tableDocumenti.IdIVA1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdIVA2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdIVA2Null()
            Me(Me.tableDocumenti.IdIVA2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdIVA3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdIVA3Null()
            Me(Me.tableDocumenti.IdIVA3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdIVA4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdIVA4Null()
            Me(Me.tableDocumenti.IdIVA4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdTipoDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IdTipoDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdTipoDocumentoNull()
            Me(Me.tableDocumenti.IdTipoDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsDestinazioneDiversaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IsDestinazioneDiversaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsDestinazioneDiversaNull()
            Me(Me.tableDocumenti.IsDestinazioneDiversaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsIVAEsclusaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IsIVAEsclusaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsIVAEsclusaNull()
            Me(Me.tableDocumenti.IsIVAEsclusaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsRitenutaIncludeCassaPrevidenzialeNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IsRitenutaIncludeCassaPrevidenzialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsRitenutaIncludeCassaPrevidenzialeNull()
            Me(Me.tableDocumenti.IsRitenutaIncludeCassaPrevidenzialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClasseNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.ClasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClasseNull()
            Me(Me.tableDocumenti.ClasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContattoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContattoNull()
            Me(Me.tableDocumenti.ContattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroParteTestoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.NumeroParteTestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroParteTestoNull()
            Me(Me.tableDocumenti.NumeroParteTestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroParteNumericaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.NumeroParteNumericaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroParteNumericaNull()
            Me(Me.tableDocumenti.NumeroParteNumericaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataNull()
            Me(Me.tableDocumenti.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatoNull()
            Me(Me.tableDocumenti.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataValiditàNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.DataValiditàColumn)
        End Function
        
    End Class
    
End Class
