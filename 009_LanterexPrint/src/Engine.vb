Imports System.ComponentModel

''' <summary>
''' Members take implicit values from zero in declaration order, so inserting or reordering them
''' changes any number that is stored or cast.
''' </summary>
Public Enum PrintMode
    ''' <summary>
    ''' Druckt eine neue Liste direkt auf defaultprinter
    ''' </summary>
    Direct
    ''' <summary>
    ''' Macht eine Druckvorschau und zeigt diese
    ''' </summary>
    Preview
    ''' <summary>
    ''' zeigt die Drucken dialogbox an und druckt auf this. Printer raus
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    PrintDialog
    ''' <summary>
    ''' erstellt das Pdf, welches danach verarbeitet oder auch nicht werden kann.
    ''' </summary>
    PDF
    ''' <summary>
    ''' erzeugt ein Excel oder ein mapi Objekt. Hiermit können Emails direkt versendet werden oder der Inhalt der Liste in Excel visiert werden
    ''' </summary>
    Mapi
    Create
    Designer
    ' The print types a print's Tipo column stores: 1 Scheda, 2 Elenco, 3 Etichette, 4 Unione.
    Forms = 1
    List = 2
    Labels = 3
    Merge = 4
    ' Added for part 002 (additive): the names its print code and 001's menus use for these types.
    Document = Forms
    SingleSheet = Forms
    Scheda = Forms
    Report = Forms
    Elenco = List
    Label = Labels
    Etichette = Labels
    Etichetta = Labels
    Unione = Merge
    Modello = Merge
    Word = Merge
    MergedDocument = Merge
End Enum

Public Enum PrintStyle
    [Default]
    Horizontal
    Vertical
    Form

End Enum

Public Enum PrintDocumentType
    ''' <summary>
    ''' Being zero, this is the value of an unset field or parameter of this type.
    ''' </summary>
    NoDocument
    Rechnung
    Lieferschein
    Label
    Inventur
    Auswertung
End Enum
