Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficheDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagraficheRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdNazione = New Global.System.Data.DataColumn("IdNazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNazione)
            Me.columnIdAreaGeografica = New Global.System.Data.DataColumn("IdAreaGeografica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAreaGeografica)
            Me.columnIdModello = New Global.System.Data.DataColumn("IdModello", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModello)
            Me.columnIdValuta = New Global.System.Data.DataColumn("IdValuta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdValuta)
            Me.columnIdIndirizzoPredefinito = New Global.System.Data.DataColumn("IdIndirizzoPredefinito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdIndirizzoPredefinito)
            Me.columnIsAttivo = New Global.System.Data.DataColumn("IsAttivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAttivo)
            Me.columnIsCliente = New Global.System.Data.DataColumn("IsCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCliente)
            Me.columnIsFornitore = New Global.System.Data.DataColumn("IsFornitore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFornitore)
            Me.columnIsAgente = New Global.System.Data.DataColumn("IsAgente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAgente)
            Me.columnIsVettore = New Global.System.Data.DataColumn("IsVettore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVettore)
            Me.columnIsCapoArea = New Global.System.Data.DataColumn("IsCapoArea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCapoArea)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnDataInserimento = New Global.System.Data.DataColumn("DataInserimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInserimento)
            Me.columnBancaNome = New Global.System.Data.DataColumn("BancaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaNome)
            Me.columnBancaABI = New Global.System.Data.DataColumn("BancaABI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaABI)
            Me.columnBancaCAB = New Global.System.Data.DataColumn("BancaCAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaCAB)
            Me.columnBancaCC = New Global.System.Data.DataColumn("BancaCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaCC)
            Me.columnBancaCIN = New Global.System.Data.DataColumn("BancaCIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaCIN)
            Me.columnBancaIBAN = New Global.System.Data.DataColumn("BancaIBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaIBAN)
            Me.columnCIN_EUR = New Global.System.Data.DataColumn("CIN_EUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIN_EUR)
            Me.columnCIN_Paese = New Global.System.Data.DataColumn("CIN_Paese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIN_Paese)
            Me.columnNominativo1Nome = New Global.System.Data.DataColumn("Nominativo1Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo1Nome)
            Me.columnNominativo1Incarico = New Global.System.Data.DataColumn("Nominativo1Incarico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo1Incarico)
            Me.columnNominativo1Telefono1 = New Global.System.Data.DataColumn("Nominativo1Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo1Telefono1)
            Me.columnNominativo1Telefono2 = New Global.System.Data.DataColumn("Nominativo1Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo1Telefono2)
            Me.columnNominativo1Fax = New Global.System.Data.DataColumn("Nominativo1Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo1Fax)
            Me.columnNominativo1Email = New Global.System.Data.DataColumn("Nominativo1Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo1Email)
            Me.columnNominativo1Note = New Global.System.Data.DataColumn("Nominativo1Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo1Note)
            Me.columnNominativo2Nome = New Global.System.Data.DataColumn("Nominativo2Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo2Nome)
            Me.columnNominativo2Incarico = New Global.System.Data.DataColumn("Nominativo2Incarico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo2Incarico)
            Me.columnNominativo2Telefono1 = New Global.System.Data.DataColumn("Nominativo2Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo2Telefono1)
            Me.columnNominativo2Telefono2 = New Global.System.Data.DataColumn("Nominativo2Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo2Telefono2)
            Me.columnNominativo2Fax = New Global.System.Data.DataColumn("Nominativo2Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo2Fax)
            Me.columnNominativo2Email = New Global.System.Data.DataColumn("Nominativo2Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo2Email)
            Me.columnNominativo2Note = New Global.System.Data.DataColumn("Nominativo2Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo2Note)
            Me.columnRagioneSociale1 = New Global.System.Data.DataColumn("RagioneSociale1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale1)
            Me.columnRagioneSociale2 = New Global.System.Data.DataColumn("RagioneSociale2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale2)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnhttp = New Global.System.Data.DataColumn("http", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhttp)
            Me.columnPartitaIVA = New Global.System.Data.DataColumn("PartitaIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaIVA)
            Me.columnCodiceFiscale = New Global.System.Data.DataColumn("CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFiscale)
            Me.columnIsPersonaGiuridica = New Global.System.Data.DataColumn("IsPersonaGiuridica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPersonaGiuridica)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnImmagine = New Global.System.Data.DataColumn("Immagine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImmagine)
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnNoteImportanti = New Global.System.Data.DataColumn("NoteImportanti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteImportanti)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnIdPagamentoCliente = New Global.System.Data.DataColumn("IdPagamentoCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPagamentoCliente)
            Me.columnIdAgente = New Global.System.Data.DataColumn("IdAgente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgente)
            Me.columnIdListinoCliente = New Global.System.Data.DataColumn("IdListinoCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListinoCliente)
            Me.columnIdCategoria = New Global.System.Data.DataColumn("IdCategoria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCategoria)
            Me.columnIdCapoArea = New Global.System.Data.DataColumn("IdCapoArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCapoArea)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnContoCliente = New Global.System.Data.DataColumn("ContoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoCliente)
            Me.columnContoFornitore = New Global.System.Data.DataColumn("ContoFornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoFornitore)
            Me.columnCategoriaCliente = New Global.System.Data.DataColumn("CategoriaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaCliente)
            Me.columnCategoriaFornitore = New Global.System.Data.DataColumn("CategoriaFornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaFornitore)
            Me.columnAgenteNome = New Global.System.Data.DataColumn("AgenteNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenteNome)
            Me.columnCapoAreaNome = New Global.System.Data.DataColumn("CapoAreaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapoAreaNome)
            Me.columnContoClienteNonEsteso = New Global.System.Data.DataColumn("ContoClienteNonEsteso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoClienteNonEsteso)
            Me.columnContoFornitoreNonEsteso = New Global.System.Data.DataColumn("ContoFornitoreNonEsteso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoFornitoreNonEsteso)
            Me.columnIdPagamentoFornitore = New Global.System.Data.DataColumn("IdPagamentoFornitore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPagamentoFornitore)
            Me.columnIdListinoFornitore = New Global.System.Data.DataColumn("IdListinoFornitore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListinoFornitore)
            Me.columnScontoCliente = New Global.System.Data.DataColumn("ScontoCliente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontoCliente)
            Me.columnIsElencoClientiFornitori = New Global.System.Data.DataColumn("IsElencoClientiFornitori", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsElencoClientiFornitori)
            Me.columnPec = New Global.System.Data.DataColumn("Pec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPec)
            Me.columnIndicePA = New Global.System.Data.DataColumn("IndicePA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndicePA)
            Me.columnBancaBIC = New Global.System.Data.DataColumn("BancaBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaBIC)
            Me.columnDichiarazioneIntento = New Global.System.Data.DataColumn("DichiarazioneIntento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDichiarazioneIntento)
            Me.columnRiferimentoAmministrazione = New Global.System.Data.DataColumn("RiferimentoAmministrazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiferimentoAmministrazione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnIsAttivo.DefaultValue = false
            Me.columnIsCliente.DefaultValue = false
            Me.columnIsFornitore.DefaultValue = false
            Me.columnIsAgente.DefaultValue = false
            Me.columnIsVettore.DefaultValue = false
            Me.columnIsCapoArea.DefaultValue = false
            Me.columnCodice.MaxLength = 10
            Me.columnBancaNome.MaxLength = 100
            Me.columnBancaABI.MaxLength = 10
            Me.columnBancaCAB.MaxLength = 10
            Me.columnBancaCC.MaxLength = 20
            Me.columnBancaIBAN.MaxLength = 34
            Me.columnCIN_EUR.MaxLength = 2
            Me.columnCIN_Paese.MaxLength = 2
            Me.columnNominativo1Nome.MaxLength = 50
            Me.columnNominativo1Incarico.MaxLength = 40
            Me.columnNominativo1Telefono1.MaxLength = 25
            Me.columnNominativo1Telefono2.MaxLength = 25
            Me.columnNominativo1Fax.MaxLength = 25
            Me.columnNominativo1Email.MaxLength = 50
            Me.columnNominativo2Nome.MaxLength = 50
            Me.columnNominativo2Incarico.MaxLength = 40
            Me.columnNominativo2Telefono1.MaxLength = 25
            Me.columnNominativo2Telefono2.MaxLength = 25
            Me.columnNominativo2Fax.MaxLength = 25
            Me.columnNominativo2Email.MaxLength = 50
            Me.columnRagioneSociale1.MaxLength = 60
            Me.columnRagioneSociale2.MaxLength = 60
            Me.columnEmail.MaxLength = 50
            Me.columnhttp.MaxLength = 50
            Me.columnPartitaIVA.MaxLength = 30
            Me.columnCodiceFiscale.MaxLength = 20
            Me.columnIsPersonaGiuridica.DefaultValue = false
            Me.columnIndirizzo.MaxLength = 60
            Me.columnLocalità.MaxLength = 40
            Me.columnCAP.MaxLength = 8
            Me.columnProvincia.MaxLength = 3
            Me.columnTelefono1.MaxLength = 25
            Me.columnTelefono2.MaxLength = 25
            Me.columnFax.MaxLength = 25
            Me.columnUsername.MaxLength = 30
            Me.columnPassword.MaxLength = 20
            Me.columnIdPagamentoCliente.ReadOnly = true
            Me.columnIdAgente.ReadOnly = true
            Me.columnIdListinoCliente.ReadOnly = true
            Me.columnIdCategoria.ReadOnly = true
            Me.columnIdCapoArea.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnContoCliente.ReadOnly = true
            Me.columnContoFornitore.ReadOnly = true
            Me.columnCategoriaCliente.ReadOnly = true
            Me.columnCategoriaFornitore.ReadOnly = true
            Me.columnAgenteNome.ReadOnly = true
            Me.columnCapoAreaNome.ReadOnly = true
            Me.columnContoClienteNonEsteso.ReadOnly = true
            Me.columnContoFornitoreNonEsteso.ReadOnly = true
            Me.columnIdPagamentoFornitore.ReadOnly = true
            Me.columnIdListinoFornitore.ReadOnly = true
            Me.columnScontoCliente.ReadOnly = true
            Me.columnIsElencoClientiFornitori.DefaultValue = true
            Me.columnPec.MaxLength = 50
            Me.columnIndicePA.MaxLength = 7
            Me.columnBancaBIC.MaxLength = 15
            Me.columnDichiarazioneIntento.MaxLength = 200
            Me.columnRiferimentoAmministrazione.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAnagraficheRow() As AnagraficheRow
            Return CType(Me.NewRow,AnagraficheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnagraficheRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnagraficheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.IdPagamentoClienteColumn.Expression = "Sum(Child(FK_Anagrafiche_SchedeClienti).IdPagamento)"
            Me.IdAgenteColumn.Expression = "Sum(Child(FK_Anagrafiche_SchedeClienti).IdAgente)"
            Me.IdListinoClienteColumn.Expression = "Sum(Child(FK_Anagrafiche_SchedeClienti).IdListino)"
            Me.IdCategoriaColumn.Expression = "Sum(Child(FK_Anagrafiche_SchedeClienti).IdCategoria)"
            Me.IdCapoAreaColumn.Expression = "Sum(Child(FK_Anagrafiche_SchedeFornitori).IdCapoArea)"
            Me.ContoClienteColumn.Expression = "Max(Child(FK_Anagrafiche_SchedeClienti).ContoEsteso)"
            Me.ContoFornitoreColumn.Expression = "Max(Child(FK_Anagrafiche_SchedeFornitori).ContoEsteso)"
            Me.CategoriaClienteColumn.Expression = "max(child(FK_Anagrafiche_SchedeClienti).CategoriaNome)"
            Me.CategoriaFornitoreColumn.Expression = "max(child(FK_Anagrafiche_Schedefornitori).CategoriaNome)"
            Me.AgenteNomeColumn.Expression = "max(child(fk_anagrafiche_schedeclienti).agentenome)"
            Me.CapoAreaNomeColumn.Expression = "max(child(fk_anagrafiche_schedefornitori).capoareanome)"
            Me.ContoClienteNonEstesoColumn.Expression = "Max(Child(FK_Anagrafiche_SchedeClienti).Conto)"
            Me.ContoFornitoreNonEstesoColumn.Expression = "Max(Child(FK_Anagrafiche_SchedeFornitori).Conto)"
            Me.IdPagamentoFornitoreColumn.Expression = "Sum(Child(FK_Anagrafiche_SchedeFornitori).IdPagamento)"
            Me.IdListinoFornitoreColumn.Expression = "Sum(Child(FK_Anagrafiche_SchedeFornitori).IdListino)"
            Me.ScontoClienteColumn.Expression = "Max(Child(FK_Anagrafiche_SchedeClienti).sconto)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AnagraficheRowChangedEvent) Is Nothing) Then
                RaiseEvent AnagraficheRowChanged(Me, New AnagraficheRowChangeEvent(CType(e.Row,AnagraficheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AnagraficheRowChangingEvent) Is Nothing) Then
                RaiseEvent AnagraficheRowChanging(Me, New AnagraficheRowChangeEvent(CType(e.Row,AnagraficheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AnagraficheRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnagraficheRowDeleted(Me, New AnagraficheRowChangeEvent(CType(e.Row,AnagraficheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AnagraficheRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnagraficheRowDeleting(Me, New AnagraficheRowChangeEvent(CType(e.Row,AnagraficheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAnagraficheRow(ByVal row As AnagraficheRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As companyDataSet = New companyDataSet()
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
            attribute2.FixedValue = "AnagraficheDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AreeGeograficheDataTable
        Inherits Global.System.Data.TypedTableBase(Of AreeGeograficheRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AreeGeografiche"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AreeGeograficheRowChanging As AreeGeograficheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AreeGeograficheRowChanged As AreeGeograficheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AreeGeograficheRowDeleting As AreeGeograficheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AreeGeograficheRowDeleted As AreeGeograficheRowChangeEventHandler
        
    End Class
    
End Class
