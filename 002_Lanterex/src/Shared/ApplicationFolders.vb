' Written for part 002 from its callers (the Features, UtenteDataControl, part 001's main window): the folders
' of the main window a Feature belongs to, how a Feature is opened for editing, and how a delete ended.

''' <summary>
''' The main window's folder a Feature is listed in; Nessuno keeps it out of every folder.
''' </summary>
Public Enum ApplicationFolders
    Nessuno = 0
    Vendite
    Acquisti
    Magazzino
    Contabilità
    Tabelle
    Servizi
End Enum

''' <summary>
''' How Feature.Edit opens a row: as itself (None/Normal/Edit), as a new item made from a template, or as a
''' template being written.
''' </summary>
Public Enum TemplateEditMode
    None = 0
    Normal = None
    Edit = None
    ItemFromTemplate = 1
    Template = 2
    NewTemplate = Template
End Enum

''' <summary>
''' What Feature.Delete did with a row.
''' </summary>
Public Enum DeleteResult
    NotDeleted = 0
    Deleted = 1
End Enum
