' Written for part 002 from its callers (Feature, the Features, DataForm, AdvancedGridEx, part 001's main window):
' the commands a Feature can support. Feature keeps one bit a command in a BitArray(26), so the distinct values
' stay below 26; the other names the callers use are the same commands under another name.
Namespace Features

    Public Enum SupportedCommands
        AddNew = 0
        Edit = 1
        Delete = 2
        Clona = 3
        Cancel = 4
        Ok = 5
        Editing = 6
        GridEditing = 7
        GridArea = 8
        Printing = 9
        Preview = 10
        PrintForm = 11
        PrintList = 12
        PrintLabels = 13
        PrintMerge = 14
        Templates = 15
        ' The e-invoice export and import: Feature.New switches it off, the invoice features switch it on.
        Export = 16
        Import = 17
        Attachments = 18
        Find = 19
        Filters = 20
        ReadingPane = 21
        ' The list's export to Excel: on, unless a feature (Preferenze) switches it off.
        GridExport = 22
        ' The grid's in-place adding and editing (MainFormEx: separate from the toolbar's Inserimento/Modifica).
        GridAddNew = 23
        GridEdit = 24
        ' Its own bit: Feature.New switches it off and the Printing group sets it; the main window's Print/Preview
        ' and the Stampe editor follow Printing, which the features that print nothing switch off.
        Print = 25

        ' The same commands under the names other callers use.
        Inserimento = AddNew
        Insert = GridAddNew
        ' Its callers (main window's Edit and Print) ask whether the feature shows a grid of records.
        NewItem = GridArea
        Modifica = Edit
        Modify = GridEdit
        Cancellazione = Delete
        GridDelete = Delete
        Clone = Clona
        Grid = GridArea
        PrintItem = PrintForm
        StampaSchede = PrintForm
        CardPrint = PrintForm
        StampaElenchi = PrintList
        ListsPrint = PrintList
        StampaEtichette = PrintLabels
        LabelsPrint = PrintLabels
        StampaUnione = PrintMerge
        UtilizzoModelli = Templates
        ExportToExcel = GridExport
        FatturaElettronicaExport = Export
        ImportFatturaElettronica = FatturaElettronicaExport
        Filtri = Filters
        Searching = Find
        ExportFatturaElettronica = FatturaElettronicaExport
    End Enum

    ''' <summary>
    ''' The list of a folder's features in the main window.
    ''' </summary>
    Public Class FeaturesList
        Inherits Forms.ListViewBase
    End Class

End Namespace
