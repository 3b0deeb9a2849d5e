Namespace Licensing
Public Enum ApplicationModulesList
    ''' <summary>
    ''' Fatturazione is 0, the value of an unassigned variable.
    ''' </summary>
    Fatturazione
    Magazzino
    Contabilità
    Fornitori
    OrdiniPreventivi
    PiccolaImpresa
    ImpresaPlus
    Professional
    SDK
    Rinnovo
    RinnovoBiennale
    ImportazioneDati
    mini
    ' Added for part 002 (additive): the names its files test, as the modules above that grant them.
    Contabilita = Contabilità
    ContabilitaLight = Contabilità
    ContabilitàSemplificata = Contabilità
    CapoConto = Contabilità
    Scadenzario = Contabilità
    MiniLanterex = mini
    Logistica = Magazzino
    Produzione = Magazzino
    RegistratoreCassa = Fatturazione
    PanoramaFatture = Fatturazione
    TrasmissioneFatture = Fatturazione
    Commercio = PiccolaImpresa
    CRM = ImpresaPlus
    Ipertese = Professional
    Francigena = Professional
    Feudo = Professional
    Merceria = Professional
    CienteQuavaBex_gestionale = SDK
    CienteLanvarel_Fisconline = SDK
    ' Added for part 001 (additive): the names the main window tests, as the modules above that grant them.
    Personalizzazione = SDK
    FatturaElettronica = Fatturazione
End Enum

End Namespace
