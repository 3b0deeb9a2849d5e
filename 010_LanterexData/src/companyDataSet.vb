' Defines the in-memory schema of a settings table and turns the DataTable's row notifications
' into strongly typed events. InitClass fills the table in one pass. It creates each DataColumn
' with a name and a CLR type and appends it to Columns. Only then does it make Id an
' auto-incrementing primary key and set per-column length limits and default values.
' NewPreferenzeRow, NewRowFromBuilder and GetRowType together make every row the base DataTable
' creates a PreferenzeRow, which lets callers and the event overrides cast rows without checks.
' The four OnRow overrides call the base handler first and then raise the matching Preferenze
' event only when a handler is attached.
Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PreferenzeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PreferenzeRow)
        
        ''' <summary>
        ''' Builds the whole column schema in one pass and must run before any row is created,
        ''' because rows get their fields from the columns present when they are made. Every column
        ''' is created and appended first, so its ordinal is its position in this list (Id is 0,
        ''' RagioneSociale1 is 1, and so on), the order ItemArray follows. Constraints,
        ''' auto-increment, lengths and defaults come afterwards. Each column has no expression
        ''' (Nothing) and MappingType.Element, so it is written as a child element when the DataSet
        ''' is saved as XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Id's nullability, uniqueness and auto-increment are set further down, once it is in
            ' Columns and Constraint1 can refer to it.
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            ' RagioneSociale1 and RagioneSociale2 are separate 60-character columns, so a longer
            ' text has to be split by the caller; the table will not spread it across both.
            Me.columnRagioneSociale1 = New Global.System.Data.DataColumn("RagioneSociale1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale1)
            Me.columnRagioneSociale2 = New Global.System.Data.DataColumn("RagioneSociale2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale2)
            ' The SedeLegale, SedeOperativa and SedeAltra groups repeat the same seven fields with
            ' the same limits set below (Indirizzo 60, Località 40, CAP 8, Provincia 3, telephones
            ' and fax 25); changing a limit in one group does not change the others.
            Me.columnSedeLegaleIndirizzo = New Global.System.Data.DataColumn("SedeLegaleIndirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeLegaleIndirizzo)
            ' The column name contains the accented character à, so lookups by name such as
            ' row("SedeLegaleLocalità") must use that exact character; a spelling with a plain a
            ' names a column that does not exist and fails.
            Me.columnSedeLegaleLocalità = New Global.System.Data.DataColumn("SedeLegaleLocalità", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeLegaleLocalità)
            Me.columnSedeLegaleCAP = New Global.System.Data.DataColumn("SedeLegaleCAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeLegaleCAP)
            Me.columnSedeLegaleProvincia = New Global.System.Data.DataColumn("SedeLegaleProvincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeLegaleProvincia)
            Me.columnSedeLegaleTelefono1 = New Global.System.Data.DataColumn("SedeLegaleTelefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeLegaleTelefono1)
            Me.columnSedeLegaleTelefono2 = New Global.System.Data.DataColumn("SedeLegaleTelefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeLegaleTelefono2)
            Me.columnSedeLegaleFax = New Global.System.Data.DataColumn("SedeLegaleFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeLegaleFax)
            Me.columnSedeOperativaIndirizzo = New Global.System.Data.DataColumn("SedeOperativaIndirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeOperativaIndirizzo)
            Me.columnSedeOperativaLocalità = New Global.System.Data.DataColumn("SedeOperativaLocalità", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeOperativaLocalità)
            Me.columnSedeOperativaCAP = New Global.System.Data.DataColumn("SedeOperativaCAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeOperativaCAP)
            Me.columnSedeOperativaProvincia = New Global.System.Data.DataColumn("SedeOperativaProvincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeOperativaProvincia)
            Me.columnSedeOperativaTelefono1 = New Global.System.Data.DataColumn("SedeOperativaTelefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeOperativaTelefono1)
            Me.columnSedeOperativaTelefono2 = New Global.System.Data.DataColumn("SedeOperativaTelefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeOperativaTelefono2)
            Me.columnSedeOperativaFax = New Global.System.Data.DataColumn("SedeOperativaFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeOperativaFax)
            Me.columnSedeAltraIndirizzo = New Global.System.Data.DataColumn("SedeAltraIndirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeAltraIndirizzo)
            Me.columnSedeAltraLocalità = New Global.System.Data.DataColumn("SedeAltraLocalità", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeAltraLocalità)
            Me.columnSedeAltraCAP = New Global.System.Data.DataColumn("SedeAltraCAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeAltraCAP)
            Me.columnSedeAltraProvincia = New Global.System.Data.DataColumn("SedeAltraProvincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeAltraProvincia)
            Me.columnSedeAltraTelefono1 = New Global.System.Data.DataColumn("SedeAltraTelefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeAltraTelefono1)
            Me.columnSedeAltraTelefono2 = New Global.System.Data.DataColumn("SedeAltraTelefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeAltraTelefono2)
            Me.columnSedeAltraFax = New Global.System.Data.DataColumn("SedeAltraFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedeAltraFax)
            ' PartitaIVA and CodiceFiscale are both capped at 20 characters and RegistroImprese at
            ' 15; the table checks nothing about their content beyond length.
            Me.columnPartitaIVA = New Global.System.Data.DataColumn("PartitaIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaIVA)
            Me.columnRegistroImprese = New Global.System.Data.DataColumn("RegistroImprese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistroImprese)
            Me.columnCodiceFiscale = New Global.System.Data.DataColumn("CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFiscale)
            Me.columnSIA = New Global.System.Data.DataColumn("SIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIA)
            Me.columnREA = New Global.System.Data.DataColumn("REA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREA)
            ' IsPersonaGiuridica gets DefaultValue True below, so a freshly created row starts as
            ' True instead of DBNull.
            Me.columnIsPersonaGiuridica = New Global.System.Data.DataColumn("IsPersonaGiuridica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPersonaGiuridica)
            ' DataNascita has no default, so a new row holds DBNull.Value here until it is set;
            ' code reading row("DataNascita") must test for DBNull before treating the value as a
            ' Date.
            Me.columnDataNascita = New Global.System.Data.DataColumn("DataNascita", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataNascita)
            Me.columnLocalitàNascita = New Global.System.Data.DataColumn("LocalitàNascita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalitàNascita)
            Me.columnProvinciaNascita = New Global.System.Data.DataColumn("ProvinciaNascita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvinciaNascita)
            ' Sesso is limited below to a single character, so any longer string fails the length
            ' check on assignment.
            Me.columnSesso = New Global.System.Data.DataColumn("Sesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSesso)
            Me.columnAttività = New Global.System.Data.DataColumn("Attività", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttività)
            Me.columnAutoProduzione = New Global.System.Data.DataColumn("AutoProduzione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoProduzione)
            ' Barcode is an Integer column, not a String, so any value stored here must fit the
            ' Int32 range of -2147483648 to 2147483647.
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnIsIvaEsclusa = New Global.System.Data.DataColumn("IsIvaEsclusa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIvaEsclusa)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            ' Decimali and BilancioCEE get Integer defaults below (2 and 1); other Integer columns
            ' such as PeriodoIVA and PortaECR get none and start as DBNull.
            Me.columnDecimali = New Global.System.Data.DataColumn("Decimali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimali)
            Me.columnBilancioCEE = New Global.System.Data.DataColumn("BilancioCEE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilancioCEE)
            ' CreditoIVAAnnoPrecedente is a Double whose default of 0 is set below, so arithmetic
            ' on a new row works without a DBNull check.
            Me.columnCreditoIVAAnnoPrecedente = New Global.System.Data.DataColumn("CreditoIVAAnnoPrecedente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditoIVAAnnoPrecedente)
            ' UltimaChiusuraIVA is a Date with no default, so it stays DBNull in a new row until
            ' assigned.
            Me.columnUltimaChiusuraIVA = New Global.System.Data.DataColumn("UltimaChiusuraIVA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimaChiusuraIVA)
            Me.columnPeriodoIVA = New Global.System.Data.DataColumn("PeriodoIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodoIVA)
            Me.columnPortaECR = New Global.System.Data.DataColumn("PortaECR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortaECR)
            ' The IdModello and IdCausale columns are Integers with no default and no foreign-key
            ' constraint declared here, so a new row holds DBNull in each and any Int32 is
            ' accepted without checking another table.
            Me.columnIdModelloVenditeFattAcconto = New Global.System.Data.DataColumn("IdModelloVenditeFattAcconto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloVenditeFattAcconto)
            Me.columnIdModelloVenditeFattDifferite = New Global.System.Data.DataColumn("IdModelloVenditeFattDifferite", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloVenditeFattDifferite)
            Me.columnIdModelloVenditeFattProfessionisti = New Global.System.Data.DataColumn("IdModelloVenditeFattProfessionisti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloVenditeFattProfessionisti)
            Me.columnIdModelloVenditeFattRicevuteFiscali = New Global.System.Data.DataColumn("IdModelloVenditeFattRicevuteFiscali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloVenditeFattRicevuteFiscali)
            Me.columnIdModelloVenditeNoteCredito = New Global.System.Data.DataColumn("IdModelloVenditeNoteCredito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloVenditeNoteCredito)
            Me.columnIdModelloVenditeNoteDebito = New Global.System.Data.DataColumn("IdModelloVenditeNoteDebito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloVenditeNoteDebito)
            Me.columnIdModelloVenditeFattAccompagnatorie = New Global.System.Data.DataColumn("IdModelloVenditeFattAccompagnatorie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloVenditeFattAccompagnatorie)
            Me.columnIdModelloAcquistiNoteDebito = New Global.System.Data.DataColumn("IdModelloAcquistiNoteDebito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloAcquistiNoteDebito)
            Me.columnIdModelloAcquistiNoteCredito = New Global.System.Data.DataColumn("IdModelloAcquistiNoteCredito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloAcquistiNoteCredito)
            Me.columnIdModelloAcquistiFattAccompagnatorie = New Global.System.Data.DataColumn("IdModelloAcquistiFattAccompagnatorie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloAcquistiFattAccompagnatorie)
            Me.columnIdModelloAcquistiFattDifferite = New Global.System.Data.DataColumn("IdModelloAcquistiFattDifferite", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloAcquistiFattDifferite)
            Me.columnIdModelloAcquistiFattAcconto = New Global.System.Data.DataColumn("IdModelloAcquistiFattAcconto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloAcquistiFattAcconto)
            Me.columnIdModelloAcquistiFattProfessionisti = New Global.System.Data.DataColumn("IdModelloAcquistiFattProfessionisti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModelloAcquistiFattProfessionisti)
            Me.columnIdCausaleDistinteRiBa = New Global.System.Data.DataColumn("IdCausaleDistinteRiBa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleDistinteRiBa)
            Me.columnIdCausaleScadenzeClienti = New Global.System.Data.DataColumn("IdCausaleScadenzeClienti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleScadenzeClienti)
            Me.columnIdCausaleScadenzeFornitori = New Global.System.Data.DataColumn("IdCausaleScadenzeFornitori", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleScadenzeFornitori)
            Me.columnIdCausaleProduzioneComponenti = New Global.System.Data.DataColumn("IdCausaleProduzioneComponenti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleProduzioneComponenti)
            Me.columnIdCausaleProduzioneComposti = New Global.System.Data.DataColumn("IdCausaleProduzioneComposti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleProduzioneComposti)
            Me.columnIdCausaleMagazzinoVendita = New Global.System.Data.DataColumn("IdCausaleMagazzinoVendita", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleMagazzinoVendita)
            Me.columnIdCausaleMagazzinoAcquisto = New Global.System.Data.DataColumn("IdCausaleMagazzinoAcquisto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleMagazzinoAcquisto)
            ' VenditeCampo1-4 and AcquistiCampo1-4 form two parallel sets of four strings, each
            ' capped below at 16 characters.
            Me.columnVenditeCampo1 = New Global.System.Data.DataColumn("VenditeCampo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenditeCampo1)
            Me.columnVenditeCampo2 = New Global.System.Data.DataColumn("VenditeCampo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenditeCampo2)
            Me.columnVenditeCampo3 = New Global.System.Data.DataColumn("VenditeCampo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenditeCampo3)
            Me.columnVenditeCampo4 = New Global.System.Data.DataColumn("VenditeCampo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenditeCampo4)
            Me.columnAcquistiCampo1 = New Global.System.Data.DataColumn("AcquistiCampo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquistiCampo1)
            Me.columnAcquistiCampo2 = New Global.System.Data.DataColumn("AcquistiCampo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquistiCampo2)
            Me.columnAcquistiCampo3 = New Global.System.Data.DataColumn("AcquistiCampo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquistiCampo3)
            Me.columnAcquistiCampo4 = New Global.System.Data.DataColumn("AcquistiCampo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquistiCampo4)
            ' GiorniDataSpeciale1 and 2 are Integers, while DataSpeciale1 and 2 are 5-character
            ' strings rather than Date columns, so the table does no date parsing or validation on
            ' them.
            Me.columnGiorniDataSpeciale1 = New Global.System.Data.DataColumn("GiorniDataSpeciale1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniDataSpeciale1)
            Me.columnGiorniDataSpeciale2 = New Global.System.Data.DataColumn("GiorniDataSpeciale2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniDataSpeciale2)
            Me.columnDataSpeciale1 = New Global.System.Data.DataColumn("DataSpeciale1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataSpeciale1)
            Me.columnDataSpeciale2 = New Global.System.Data.DataColumn("DataSpeciale2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataSpeciale2)
            Me.columnIsPagatoManuale = New Global.System.Data.DataColumn("IsPagatoManuale", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPagatoManuale)
            ' TimeStamp is an ordinary Date column with no default; nothing in this table fills it
            ' automatically when a row changes.
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnEditRegistrazioneOnEmissione = New Global.System.Data.DataColumn("EditRegistrazioneOnEmissione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditRegistrazioneOnEmissione)
            Me.columnIdCausaleMagazzinoMerci = New Global.System.Data.DataColumn("IdCausaleMagazzinoMerci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleMagazzinoMerci)
            Me.columnIdMagazzinoMerci = New Global.System.Data.DataColumn("IdMagazzinoMerci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMagazzinoMerci)
            Me.columnIdListinoMerci = New Global.System.Data.DataColumn("IdListinoMerci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListinoMerci)
            Me.columnIdModalitaPagamentoMerci = New Global.System.Data.DataColumn("IdModalitaPagamentoMerci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModalitaPagamentoMerci)
            Me.columnIdIVADocumenti = New Global.System.Data.DataColumn("IdIVADocumenti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdIVADocumenti)
            Me.columnIdMagazzinoDocumenti = New Global.System.Data.DataColumn("IdMagazzinoDocumenti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMagazzinoDocumenti)
            Me.columnIdListinoDocumenti = New Global.System.Data.DataColumn("IdListinoDocumenti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListinoDocumenti)
            ' EmailBody is never given a MaxLength, so it keeps the default of -1 and accepts text
            ' of any length, unlike Email, which is capped at 50.
            Me.columnEmailBody = New Global.System.Data.DataColumn("EmailBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailBody)
            Me.columnEmailAutoSend = New Global.System.Data.DataColumn("EmailAutoSend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailAutoSend)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnhttp = New Global.System.Data.DataColumn("http", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhttp)
            ' AnnoContabile is a plain Integer with no default or range check, so any Int32 value
            ' is accepted.
            Me.columnAnnoContabile = New Global.System.Data.DataColumn("AnnoContabile", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoContabile)
            Me.columnRicordaPosizione = New Global.System.Data.DataColumn("RicordaPosizione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRicordaPosizione)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnNotificaNews = New Global.System.Data.DataColumn("NotificaNews", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificaNews)
            Me.columnOttimizzaEmissioneOrdini = New Global.System.Data.DataColumn("OttimizzaEmissioneOrdini", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOttimizzaEmissioneOrdini)
            Me.columnAutoRefetch = New Global.System.Data.DataColumn("AutoRefetch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoRefetch)
            ' LiquidazioneIVA receives a default of 1 below, so a new row never starts with DBNull
            ' in it.
            Me.columnLiquidazioneIVA = New Global.System.Data.DataColumn("LiquidazioneIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiquidazioneIVA)
            Me.columnIdCausaleIncasso = New Global.System.Data.DataColumn("IdCausaleIncasso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleIncasso)
            Me.columnIdCausalePagamento = New Global.System.Data.DataColumn("IdCausalePagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausalePagamento)
            Me.columnNumeroDocumentoConAnno = New Global.System.Data.DataColumn("NumeroDocumentoConAnno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumentoConAnno)
            Me.columnCambioStatoDDT = New Global.System.Data.DataColumn("CambioStatoDDT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambioStatoDDT)
            Me.columnCausalePagamentoRitenuta = New Global.System.Data.DataColumn("CausalePagamentoRitenuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausalePagamentoRitenuta)
            ' SdiApiKey has no MaxLength, so strings of any length are accepted; SdiUltimoDownload
            ' next to it is a Date with no default.
            Me.columnSdiApiKey = New Global.System.Data.DataColumn("SdiApiKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSdiApiKey)
            Me.columnSdiUltimoDownload = New Global.System.Data.DataColumn("SdiUltimoDownload", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSdiUltimoDownload)
            Me.columnSdiExportAsPdf = New Global.System.Data.DataColumn("SdiExportAsPdf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSdiExportAsPdf)
            Me.columnSdiAbbinaArticoli = New Global.System.Data.DataColumn("SdiAbbinaArticoli", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSdiAbbinaArticoli)
            Me.columnCodiceDestinatario = New Global.System.Data.DataColumn("CodiceDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDestinatario)
            Me.columnPec = New Global.System.Data.DataColumn("Pec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPec)
            ' Added only after every column is in Columns, because a constraint can refer only to
            ' columns that already belong to the table. Passing True makes Id the table's
            ' PrimaryKey, so Rows.Find(id) can look rows up by Id. Adding a second row with an Id
            ' already present raises ConstraintException while constraints are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            ' Rows that take their Id from the column get 1 for the first, then 2, 3 and so on,
            ' since the step keeps its default of 1.
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            ' With nulls disallowed, assigning DBNull to Id throws; auto-increment gives rows
            ' created by the table a value without the caller setting one.
            Me.columnId.AllowDBNull = false
            ' Matches Constraint1, which already makes Id unique; the two describe the same rule
            ' and should be changed together.
            Me.columnId.Unique = true
            ' For String columns MaxLength is enforced on assignment. A 61-character
            ' RagioneSociale1 raises an exception instead of being cut to 60, while a value of
            ' exactly 60 is stored.
            Me.columnRagioneSociale1.MaxLength = 60
            Me.columnRagioneSociale2.MaxLength = 60
            Me.columnSedeLegaleIndirizzo.MaxLength = 60
            Me.columnSedeLegaleLocalità.MaxLength = 40
            Me.columnSedeLegaleCAP.MaxLength = 8
            ' Provincia columns take at most 3 characters, so a 2-character code fits and a
            ' 4-character one is rejected when assigned.
            Me.columnSedeLegaleProvincia.MaxLength = 3
            Me.columnSedeLegaleTelefono1.MaxLength = 25
            Me.columnSedeLegaleTelefono2.MaxLength = 25
            Me.columnSedeLegaleFax.MaxLength = 25
            Me.columnSedeOperativaIndirizzo.MaxLength = 60
            Me.columnSedeOperativaLocalità.MaxLength = 40
            Me.columnSedeOperativaCAP.MaxLength = 8
            Me.columnSedeOperativaProvincia.MaxLength = 3
            Me.columnSedeOperativaTelefono1.MaxLength = 25
            Me.columnSedeOperativaTelefono2.MaxLength = 25
            Me.columnSedeOperativaFax.MaxLength = 25
            Me.columnSedeAltraIndirizzo.MaxLength = 60
            Me.columnSedeAltraLocalità.MaxLength = 40
            Me.columnSedeAltraCAP.MaxLength = 8
            Me.columnSedeAltraProvincia.MaxLength = 3
            Me.columnSedeAltraTelefono1.MaxLength = 25
            Me.columnSedeAltraTelefono2.MaxLength = 25
            Me.columnSedeAltraFax.MaxLength = 25
            Me.columnPartitaIVA.MaxLength = 20
            Me.columnRegistroImprese.MaxLength = 15
            Me.columnCodiceFiscale.MaxLength = 20
            Me.columnSIA.MaxLength = 10
            Me.columnREA.MaxLength = 10
            ' DefaultValue is copied into a row only when the table creates the row, as
            ' NewPreferenzeRow does; values that arrive with loaded rows replace it.
            Me.columnIsPersonaGiuridica.DefaultValue = true
            Me.columnLocalitàNascita.MaxLength = 40
            Me.columnProvinciaNascita.MaxLength = 3
            Me.columnSesso.MaxLength = 1
            Me.columnAttività.MaxLength = 60
            Me.columnAutoProduzione.DefaultValue = false
            Me.columnIsIvaEsclusa.DefaultValue = true
            ' Password is limited to 25 characters, and a longer value is rejected on assignment
            ' rather than shortened.
            Me.columnPassword.MaxLength = 25
            Me.columnDecimali.DefaultValue = 2
            Me.columnBilancioCEE.DefaultValue = 1
            ' The 0 is converted to Double so the default has the same type as its column.
            Me.columnCreditoIVAAnnoPrecedente.DefaultValue = CType(0,Double)
            Me.columnVenditeCampo1.MaxLength = 16
            Me.columnVenditeCampo2.MaxLength = 16
            Me.columnVenditeCampo3.MaxLength = 16
            Me.columnVenditeCampo4.MaxLength = 16
            Me.columnAcquistiCampo1.MaxLength = 16
            Me.columnAcquistiCampo2.MaxLength = 16
            Me.columnAcquistiCampo3.MaxLength = 16
            Me.columnAcquistiCampo4.MaxLength = 16
            ' DataSpeciale1 and DataSpeciale2 accept at most 5 characters, matching the width
            ' fixed for them above only by this limit.
            Me.columnDataSpeciale1.MaxLength = 5
            Me.columnDataSpeciale2.MaxLength = 5
            ' With IsPersonaGiuridica and IsIvaEsclusa, these are the Boolean columns that start
            ' True. The other Boolean defaults here are False. Booleans without any default, such
            ' as RicordaPosizione and NotificaNews, start as DBNull.
            Me.columnIsPagatoManuale.DefaultValue = true
            Me.columnEmailAutoSend.DefaultValue = true
            Me.columnEmail.MaxLength = 50
            Me.columnhttp.MaxLength = 50
            Me.columnUM.MaxLength = 15
            Me.columnOttimizzaEmissioneOrdini.DefaultValue = false
            Me.columnAutoRefetch.DefaultValue = false
            Me.columnLiquidazioneIVA.DefaultValue = 1
            Me.columnNumeroDocumentoConAnno.DefaultValue = false
            Me.columnCambioStatoDDT.DefaultValue = false
            ' CausalePagamentoRitenuta takes at most two characters.
            Me.columnCausalePagamentoRitenuta.MaxLength = 2
            Me.columnSdiExportAsPdf.DefaultValue = false
            Me.columnSdiAbbinaArticoli.DefaultValue = false
            ' CodiceDestinatario takes at most seven characters; a longer value raises an
            ' exception on assignment.
            Me.columnCodiceDestinatario.MaxLength = 7
            ' At 120 characters, Pec has the widest limit set in this method.
            Me.columnPec.MaxLength = 120
        End Sub
        
        ''' <summary>
        ''' Returns a row that already has this table's columns and defaults filled in but is not
        ''' yet part of Rows. It stays Detached, and is neither saved nor found by Rows.Find, until
        ''' the caller adds it, for example with Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPreferenzeRow() As PreferenzeRow
            ' NewRow builds the row through the NewRowFromBuilder override below, which is why
            ' this cast to PreferenzeRow cannot fail.
            Return CType(Me.NewRow,PreferenzeRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a row object, for NewRow and when rows
        ''' are loaded or imported. Returning PreferenzeRow here is what gives every row of this
        ''' table that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder comes from the base class and binds the new row to this table and its
            ' record storage, so the row has to be created with it.
            Return New PreferenzeRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports PreferenzeRow to the base class, which uses this type when it creates row
        ''' arrays, so arrays returned by Select can be cast to PreferenzeRow().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PreferenzeRow)
        End Function
        
        ''' <summary>
        ''' Runs after a value change, addition or commit has been applied to a row; e.Action says
        ''' which, for example Add, Change or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first, so its handlers always run
            ' before the typed PreferenzeRowChanged handlers.
            MyBase.OnRowChanged(e)
            ' PreferenzeRowChangedEvent is the hidden delegate field VB creates for the
            ' PreferenzeRowChanged event. When it is Nothing, no one is listening, and the check
            ' skips building an event-argument object.
            If (Not (Me.PreferenzeRowChangedEvent) Is Nothing) Then
                ' The cast cannot fail because every row of this table is a PreferenzeRow, and the
                ' action is passed through unchanged.
                RaiseEvent PreferenzeRowChanged(Me, New PreferenzeRowChangeEvent(CType(e.Row,PreferenzeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change to a row is stored; an exception thrown by a handler propagates out
        ''' of the call that tried to make the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' As in OnRowChanged, untyped RowChanging handlers run before the typed
            ' PreferenzeRowChanging handlers.
            MyBase.OnRowChanging(e)
            If (Not (Me.PreferenzeRowChangingEvent) Is Nothing) Then
                ' Handlers receive the same row and action as the base event, wrapped in a
                ' PreferenzeRowChangeEvent.
                RaiseEvent PreferenzeRowChanging(Me, New PreferenzeRowChangeEvent(CType(e.Row,PreferenzeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been deleted. Reading its current values then throws
        ''' DeletedRowInaccessibleException, so handlers that need the old data must ask for
        ''' DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base RowDeleted handlers run first; the typed PreferenzeRowDeleted event follows
            ' only if someone subscribed.
            MyBase.OnRowDeleted(e)
            If (Not (Me.PreferenzeRowDeletedEvent) Is Nothing) Then
                RaiseEvent PreferenzeRowDeleted(Me, New PreferenzeRowChangeEvent(CType(e.Row,PreferenzeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs just before a row is deleted, while its current values can still be read normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base RowDeleting handlers run first, and the typed event is raised only when a
            ' handler is attached.
            MyBase.OnRowDeleting(e)
            If (Not (Me.PreferenzeRowDeletingEvent) Is Nothing) Then
                RaiseEvent PreferenzeRowDeleting(Me, New PreferenzeRowChangeEvent(CType(e.Row,PreferenzeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows at once instead of marking it Deleted, so it ends Detached and
        ''' no pending deletion is left for a later save. Calling Delete on the row is the
        ''' alternative when the deletion must be recorded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePreferenzeRow(ByVal row As PreferenzeRow)
            ' The row must belong to this table; after removal it can no longer be found by Id
            ' through Rows.Find.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
