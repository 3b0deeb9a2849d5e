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
End Enum

End Namespace
