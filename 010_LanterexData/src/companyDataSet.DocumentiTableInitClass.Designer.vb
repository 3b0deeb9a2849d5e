Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdAnagrafica = New Global.System.Data.DataColumn("IdAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagrafica)
            Me.columnIdCausaleDocumento = New Global.System.Data.DataColumn("IdCausaleDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleDocumento)
            Me.columnIdAgente = New Global.System.Data.DataColumn("IdAgente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgente)
            Me.columnIdPagamento = New Global.System.Data.DataColumn("IdPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPagamento)
            Me.columnIdVettore = New Global.System.Data.DataColumn("IdVettore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdVettore)
            Me.columnIdIVACassaPrevidenziale = New Global.System.Data.DataColumn("IdIVACassaPrevidenziale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdIVACassaPrevidenziale)
            Me.columnIdDestinazione = New Global.System.Data.DataColumn("IdDestinazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDestinazione)
            Me.columnIdModello = New Global.System.Data.DataColumn("IdModello", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModello)
            Me.columnIdValuta = New Global.System.Data.DataColumn("IdValuta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdValuta)
            Me.columnIdCausaleMagazzino = New Global.System.Data.DataColumn("IdCausaleMagazzino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleMagazzino)
            Me.columnIdIVA1 = New Global.System.Data.DataColumn("IdIVA1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdIVA1)
            Me.columnIdIVA2 = New Global.System.Data.DataColumn("IdIVA2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdIVA2)
            Me.columnIdIVA3 = New Global.System.Data.DataColumn("IdIVA3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdIVA3)
            Me.columnIdIVA4 = New Global.System.Data.DataColumn("IdIVA4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdIVA4)
            Me.columnIdTipoDocumento = New Global.System.Data.DataColumn("IdTipoDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTipoDocumento)
            Me.columnIsDestinazioneDiversa = New Global.System.Data.DataColumn("IsDestinazioneDiversa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDestinazioneDiversa)
            Me.columnIsIVAEsclusa = New Global.System.Data.DataColumn("IsIVAEsclusa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIVAEsclusa)
            Me.columnIsRitenutaIncludeCassaPrevidenziale = New Global.System.Data.DataColumn("IsRitenutaIncludeCassaPrevidenziale", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRitenutaIncludeCassaPrevidenziale)
            Me.columnClasse = New Global.System.Data.DataColumn("Classe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasse)
            Me.columnContatto = New Global.System.Data.DataColumn("Contatto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatto)
            Me.columnNumeroParteTesto = New Global.System.Data.DataColumn("NumeroParteTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroParteTesto)
            Me.columnNumeroParteNumerica = New Global.System.Data.DataColumn("NumeroParteNumerica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroParteNumerica)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnDataValidità = New Global.System.Data.DataColumn("DataValidità", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataValidità)
            Me.columnDataInizioScadenze = New Global.System.Data.DataColumn("DataInizioScadenze", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioScadenze)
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
            Me.columnBancaCINEUR = New Global.System.Data.DataColumn("BancaCINEUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaCINEUR)
            Me.columnBancaCINPaese = New Global.System.Data.DataColumn("BancaCINPaese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaCINPaese)
            Me.columnBancaIBAN = New Global.System.Data.DataColumn("BancaIBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaIBAN)
            Me.columnColli = New Global.System.Data.DataColumn("Colli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColli)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnPesoUM = New Global.System.Data.DataColumn("PesoUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoUM)
            Me.columnDataTrasporto = New Global.System.Data.DataColumn("DataTrasporto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTrasporto)
            Me.columnOraTrasporto = New Global.System.Data.DataColumn("OraTrasporto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOraTrasporto)
            Me.columnPorto = New Global.System.Data.DataColumn("Porto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorto)
            Me.columnMezzoTrasporto = New Global.System.Data.DataColumn("MezzoTrasporto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMezzoTrasporto)
            Me.columnAspettoBeni = New Global.System.Data.DataColumn("AspettoBeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAspettoBeni)
            Me.columnAutistaNome = New Global.System.Data.DataColumn("AutistaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutistaNome)
            Me.columnAutistaPatente = New Global.System.Data.DataColumn("AutistaPatente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutistaPatente)
            Me.columnAutistaTarga = New Global.System.Data.DataColumn("AutistaTarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutistaTarga)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnScontoIncondizionato = New Global.System.Data.DataColumn("ScontoIncondizionato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontoIncondizionato)
            Me.columnAbbuono = New Global.System.Data.DataColumn("Abbuono", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbbuono)
            Me.columnRitenutaAcconto = New Global.System.Data.DataColumn("RitenutaAcconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitenutaAcconto)
            Me.columnEnasarcoPercentuale = New Global.System.Data.DataColumn("EnasarcoPercentuale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnasarcoPercentuale)
            Me.columnEnasarcoImporto = New Global.System.Data.DataColumn("EnasarcoImporto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnasarcoImporto)
            Me.columnRitenutaAccontoSuImponibile = New Global.System.Data.DataColumn("RitenutaAccontoSuImponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitenutaAccontoSuImponibile)
            Me.columnCambio = New Global.System.Data.DataColumn("Cambio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio)
            Me.columnCassaPrevidenzialeNome = New Global.System.Data.DataColumn("CassaPrevidenzialeNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCassaPrevidenzialeNome)
            Me.columnCassaPrevidenziale = New Global.System.Data.DataColumn("CassaPrevidenziale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCassaPrevidenziale)
            Me.columnPdf = New Global.System.Data.DataColumn("Pdf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdf)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnScontoPagamento = New Global.System.Data.DataColumn("ScontoPagamento", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontoPagamento)
            Me.columnIVA1Imponibile = New Global.System.Data.DataColumn("IVA1Imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1Imponibile)
            Me.columnIVA2Imponibile = New Global.System.Data.DataColumn("IVA2Imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2Imponibile)
            Me.columnIVA3Imponibile = New Global.System.Data.DataColumn("IVA3Imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3Imponibile)
            Me.columnIVA4Imponibile = New Global.System.Data.DataColumn("IVA4Imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4Imponibile)
            Me.columnIVA1ImponibileLordo = New Global.System.Data.DataColumn("IVA1ImponibileLordo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1ImponibileLordo)
            Me.columnIVA2ImponibileLordo = New Global.System.Data.DataColumn("IVA2ImponibileLordo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2ImponibileLordo)
            Me.columnIVA3ImponibileLordo = New Global.System.Data.DataColumn("IVA3ImponibileLordo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3ImponibileLordo)
            Me.columnIVA4ImponibileLordo = New Global.System.Data.DataColumn("IVA4ImponibileLordo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4ImponibileLordo)
            Me.columnIVA1Imposta = New Global.System.Data.DataColumn("IVA1Imposta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1Imposta)
            Me.columnIVA2Imposta = New Global.System.Data.DataColumn("IVA2Imposta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2Imposta)
            Me.columnIVA3Imposta = New Global.System.Data.DataColumn("IVA3Imposta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3Imposta)
            Me.columnIVA4Imposta = New Global.System.Data.DataColumn("IVA4Imposta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4Imposta)
            Me.columnRitenutaAccontoImporto = New Global.System.Data.DataColumn("RitenutaAccontoImporto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitenutaAccontoImporto)
            Me.columnCassaPrevidenzialeImporto = New Global.System.Data.DataColumn("CassaPrevidenzialeImporto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCassaPrevidenzialeImporto)
            Me.columnTotaleSpese = New Global.System.Data.DataColumn("TotaleSpese", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleSpese)
            Me.columnTotaleSpeseEsenti = New Global.System.Data.DataColumn("TotaleSpeseEsenti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleSpeseEsenti)
            Me.columnTotaleSpeseNonEsenti = New Global.System.Data.DataColumn("TotaleSpeseNonEsenti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleSpeseNonEsenti)
            Me.columnTotaleMerce = New Global.System.Data.DataColumn("TotaleMerce", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleMerce)
            Me.columnTotaleMerceScontata = New Global.System.Data.DataColumn("TotaleMerceScontata", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleMerceScontata)
            Me.columnTotaleImponibile = New Global.System.Data.DataColumn("TotaleImponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleImponibile)
            Me.columnTotaleImposta = New Global.System.Data.DataColumn("TotaleImposta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleImposta)
            Me.columnTotaleEsente = New Global.System.Data.DataColumn("TotaleEsente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleEsente)
            Me.columnTotaleFattura = New Global.System.Data.DataColumn("TotaleFattura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleFattura)
            Me.columnNettoAPagare = New Global.System.Data.DataColumn("NettoAPagare", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoAPagare)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnIntestazione = New Global.System.Data.DataColumn("Intestazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntestazione)
            Me.columnIVA1Nome = New Global.System.Data.DataColumn("IVA1Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1Nome)
            Me.columnIVA2Nome = New Global.System.Data.DataColumn("IVA2Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2Nome)
            Me.columnIVA3Nome = New Global.System.Data.DataColumn("IVA3Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3Nome)
            Me.columnIVA4Nome = New Global.System.Data.DataColumn("IVA4Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4Nome)
            Me.columnIVA1Codice = New Global.System.Data.DataColumn("IVA1Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1Codice)
            Me.columnIVA2Codice = New Global.System.Data.DataColumn("IVA2Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2Codice)
            Me.columnIVA3Codice = New Global.System.Data.DataColumn("IVA3Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3Codice)
            Me.columnIVA4Codice = New Global.System.Data.DataColumn("IVA4Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4Codice)
            Me.columnIVA1Aliquota = New Global.System.Data.DataColumn("IVA1Aliquota", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1Aliquota)
            Me.columnIVA2Aliquota = New Global.System.Data.DataColumn("IVA2Aliquota", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2Aliquota)
            Me.columnIVA3Aliquota = New Global.System.Data.DataColumn("IVA3Aliquota", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3Aliquota)
            Me.columnIVA4Aliquota = New Global.System.Data.DataColumn("IVA4Aliquota", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4Aliquota)
            Me.columnIVA1Indeducibilità = New Global.System.Data.DataColumn("IVA1Indeducibilità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1Indeducibilità)
            Me.columnIVA2Indeducibilità = New Global.System.Data.DataColumn("IVA2Indeducibilità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2Indeducibilità)
            Me.columnIVA3Indeducibilità = New Global.System.Data.DataColumn("IVA3Indeducibilità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3Indeducibilità)
            Me.columnIVA4Indeducibilità = New Global.System.Data.DataColumn("IVA4Indeducibilità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4Indeducibilità)
            Me.columnIVA1NonImponibile = New Global.System.Data.DataColumn("IVA1NonImponibile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1NonImponibile)
            Me.columnIVA2NonImponibile = New Global.System.Data.DataColumn("IVA2NonImponibile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2NonImponibile)
            Me.columnIVA3NonImponibile = New Global.System.Data.DataColumn("IVA3NonImponibile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3NonImponibile)
            Me.columnIVA4NonImponibile = New Global.System.Data.DataColumn("IVA4NonImponibile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4NonImponibile)
            Me.columnIsPagato = New Global.System.Data.DataColumn("IsPagato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPagato)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnQuantitàDaEvadere = New Global.System.Data.DataColumn("QuantitàDaEvadere", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantitàDaEvadere)
            Me.columnQuantità = New Global.System.Data.DataColumn("Quantità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantità)
            Me.columnCausaleMagazzinoNome = New Global.System.Data.DataColumn("CausaleMagazzinoNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleMagazzinoNome)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnCategoriaCliente = New Global.System.Data.DataColumn("CategoriaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaCliente)
            Me.columnCategoriaFornitore = New Global.System.Data.DataColumn("CategoriaFornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaFornitore)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnCodiceCommessaConvenzionePA = New Global.System.Data.DataColumn("CodiceCommessaConvenzionePA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceCommessaConvenzionePA)
            Me.columnCodiceCUP = New Global.System.Data.DataColumn("CodiceCUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceCUP)
            Me.columnCodiceCIG = New Global.System.Data.DataColumn("CodiceCIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceCIG)
            Me.columnNumeroOrdinePA = New Global.System.Data.DataColumn("NumeroOrdinePA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroOrdinePA)
            Me.columnTotaleSplitPayment = New Global.System.Data.DataColumn("TotaleSplitPayment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleSplitPayment)
            Me.columnIdentificativoSdi = New Global.System.Data.DataColumn("IdentificativoSdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificativoSdi)
            Me.columnStatoSdi = New Global.System.Data.DataColumn("StatoSdi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoSdi)
            Me.columnDescrizioneStatoSdi = New Global.System.Data.DataColumn("DescrizioneStatoSdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneStatoSdi)
            Me.columnDataConsegnaSdi = New Global.System.Data.DataColumn("DataConsegnaSdi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataConsegnaSdi)
            Me.columnBollo = New Global.System.Data.DataColumn("Bollo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBollo)
            Me.columnXmlFileName = New Global.System.Data.DataColumn("XmlFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXmlFileName)
            Me.columnBancaBIC = New Global.System.Data.DataColumn("BancaBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaBIC)
            Me.columnRiferimentoAmministrazione = New Global.System.Data.DataColumn("RiferimentoAmministrazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiferimentoAmministrazione)
            Me.columnBonusFiscalePercentuale = New Global.System.Data.DataColumn("BonusFiscalePercentuale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusFiscalePercentuale)
            Me.columnBonusFiscaleCausale = New Global.System.Data.DataColumn("BonusFiscaleCausale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusFiscaleCausale)
            Me.columnBonusFiscaleImporto = New Global.System.Data.DataColumn("BonusFiscaleImporto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusFiscaleImporto)
            Me.columnDataOrdinePA = New Global.System.Data.DataColumn("DataOrdinePA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOrdinePA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnIsDestinazioneDiversa.DefaultValue = CType(false,Boolean)
            Me.columnIsIVAEsclusa.DefaultValue = CType(true,Boolean)
            Me.columnIsRitenutaIncludeCassaPrevidenziale.DefaultValue = CType(false,Boolean)
            Me.columnNumeroParteTesto.MaxLength = 40
            Me.columnNumeroParteNumerica.DefaultValue = CType(0,Integer)
            Me.columnStato.DefaultValue = CType(1,Integer)
            Me.columnBancaNome.MaxLength = 100
            Me.columnBancaABI.MaxLength = 10
            Me.columnBancaCAB.MaxLength = 10
            Me.columnBancaCC.MaxLength = 20
            Me.columnBancaCIN.MaxLength = 1
            Me.columnBancaCINEUR.MaxLength = 2
            Me.columnBancaCINPaese.MaxLength = 2
            Me.columnBancaIBAN.MaxLength = 34
            Me.columnColli.DefaultValue = CType(0,Integer)
            Me.columnPeso.DefaultValue = 0R
            Me.columnPesoUM.MaxLength = 15
            Me.columnAspettoBeni.MaxLength = 40
            Me.columnAutistaNome.MaxLength = 60
            Me.columnAutistaPatente.MaxLength = 20
            Me.columnAutistaTarga.MaxLength = 20
            Me.columnSconto.DefaultValue = 0R
            Me.columnScontoIncondizionato.DefaultValue = 0R
            Me.columnAbbuono.DefaultValue = 0R
            Me.columnRitenutaAcconto.DefaultValue = 0R
            Me.columnEnasarcoPercentuale.DefaultValue = 0R
            Me.columnEnasarcoImporto.DefaultValue = 0R
            Me.columnRitenutaAccontoSuImponibile.DefaultValue = 0R
            Me.columnCassaPrevidenzialeNome.MaxLength = 50
            Me.columnCassaPrevidenziale.DefaultValue = 0R
            Me.columnScontoPagamento.DefaultValue = 0R
            Me.columnIVA1Imponibile.DefaultValue = 0R
            Me.columnIVA2Imponibile.DefaultValue = 0R
            Me.columnIVA3Imponibile.DefaultValue = 0R
            Me.columnIVA4Imponibile.DefaultValue = 0R
            Me.columnIVA1ImponibileLordo.DefaultValue = 0R
            Me.columnIVA2ImponibileLordo.DefaultValue = 0R
            Me.columnIVA3ImponibileLordo.DefaultValue = 0R
            Me.columnIVA4ImponibileLordo.DefaultValue = 0R
            Me.columnIVA1Imposta.DefaultValue = 0R
            Me.columnIVA2Imposta.DefaultValue = 0R
            Me.columnIVA3Imposta.DefaultValue = 0R
            Me.columnIVA4Imposta.DefaultValue = 0R
            Me.columnRitenutaAccontoImporto.DefaultValue = 0R
            Me.columnCassaPrevidenzialeImporto.DefaultValue = 0R
            Me.columnTotaleSpese.DefaultValue = 0R
            Me.columnTotaleSpeseEsenti.DefaultValue = 0R
            Me.columnTotaleSpeseNonEsenti.DefaultValue = 0R
            Me.columnTotaleMerce.DefaultValue = 0R
            Me.columnTotaleMerceScontata.DefaultValue = 0R
            Me.columnTotaleImponibile.DefaultValue = 0R
            Me.columnTotaleImposta.DefaultValue = 0R
            Me.columnTotaleEsente.DefaultValue = 0R
            Me.columnTotaleFattura.DefaultValue = 0R
            Me.columnNettoAPagare.DefaultValue = 0R
            Me.columnNumero.ReadOnly = true
            Me.columnIntestazione.ReadOnly = true
            Me.columnIVA1Nome.ReadOnly = true
            Me.columnIVA2Nome.ReadOnly = true
            Me.columnIVA3Nome.ReadOnly = true
            Me.columnIVA4Nome.ReadOnly = true
            Me.columnIVA1Codice.ReadOnly = true
            Me.columnIVA2Codice.ReadOnly = true
            Me.columnIVA3Codice.ReadOnly = true
            Me.columnIVA4Codice.ReadOnly = true
            Me.columnIVA1Aliquota.ReadOnly = true
            Me.columnIVA2Aliquota.ReadOnly = true
            Me.columnIVA3Aliquota.ReadOnly = true
            Me.columnIVA4Aliquota.ReadOnly = true
            Me.columnIVA1Indeducibilità.ReadOnly = true
            Me.columnIVA2Indeducibilità.ReadOnly = true
            Me.columnIVA3Indeducibilità.ReadOnly = true
            Me.columnIVA4Indeducibilità.ReadOnly = true
            Me.columnIVA1NonImponibile.ReadOnly = true
            Me.columnIVA2NonImponibile.ReadOnly = true
            Me.columnIVA3NonImponibile.ReadOnly = true
            Me.columnIVA4NonImponibile.ReadOnly = true
            Me.columnIsPagato.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnQuantitàDaEvadere.ReadOnly = true
            Me.columnQuantità.ReadOnly = true
            Me.columnCausaleMagazzinoNome.ReadOnly = true
            Me.columnRagioneSociale.ReadOnly = true
            Me.columnCategoriaCliente.ReadOnly = true
            Me.columnCategoriaFornitore.ReadOnly = true
            Me.columnEmail.ReadOnly = true
            Me.columnCodiceCommessaConvenzionePA.MaxLength = 100
            Me.columnCodiceCUP.MaxLength = 15
            Me.columnCodiceCIG.MaxLength = 15
            Me.columnNumeroOrdinePA.MaxLength = 20
            Me.columnTotaleSplitPayment.DefaultValue = 0R
            Me.columnIdentificativoSdi.MaxLength = 12
            Me.columnBollo.DefaultValue = 0R
            Me.columnBancaBIC.MaxLength = 15
            Me.columnRiferimentoAmministrazione.MaxLength = 20
            Me.columnBonusFiscalePercentuale.DefaultValue = 0R
            Me.columnBonusFiscaleImporto.DefaultValue = 0R
        End Sub
        
    End Class
    
End Class
