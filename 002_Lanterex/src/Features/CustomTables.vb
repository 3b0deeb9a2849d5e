' Declares one Feature subclass per lookup or master table. Each subclass plugs a data key, a
' display name, an ExtendedList tag and an application folder into the base Feature, and some add
' a row filter, a frequency, an icon or command switches. Editing follows one pattern throughout:
' Edit creates the table's DataForm on first use and then passes the row and its flags to
' MyBase.Edit, and the EditControl getter creates the matching DataControl only when none is
' reported. Defaults for new rows are written between NewRowCreate and NewRowEndEdit. Agenti,
' CapiArea and Vettori share one data key and are told apart only by a flag in RowFilter, which
' their NewRow sets. Articoli alone builds a unique code when cloning and copies the component
' list.
Imports System.Drawing
Imports System.Data
Imports Lanterex.Data
Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Forms.DataForms
Imports Lanterex.Forms.DataControls
Imports Lanterex.Forms
Imports Lanterex.ApplicationContext
Imports Lanterex.Data.DataProvider.DataKeys

Namespace Features
    ''' <summary>
    ''' Lists and edits the Anagrafiche rows flagged IsAgente. It shares its data key, edit control
    ''' and edit form with CapiArea and Vettori, so a change to the shared form or control affects
    ''' all three lists.
    ''' </summary>
    Friend Class Agenti
        Inherits Feature

        Public Sub New()
            MyBase.New()
            ' Printing is switched off before any command UI can read the flag. Reparti, Taglie,
            ' Prestazioni and Indirizzi skip this line and keep whatever the base Feature sets.
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                ' Agenti, CapiArea and Vettori all return this key, so all three read the same
                ' table. The Boolean column tested in RowFilter is what keeps each list separate.
                Return DataProvider.DataKeys.Anagrafiche
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Agenti"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Agenti
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Nessuno
            End Get
        End Property

        ''' <summary>
        ''' The filter uses DataView expression syntax. ISNULL turns a null IdModello into '0', so a
        ''' row passes only if IdModello is null or literally '0', IsAgente is True and IsAttivo is
        ''' True. For example, a row with IdModello = Nothing, IsAgente = True and IsAttivo = False
        ''' is hidden, and so is any row with a non-zero IdModello.
        ''' </summary>
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' And IsAgente = True And IsAttivo=True"
            End Get
        End Property

        ''' <summary>
        ''' Builds a new row so that it satisfies this class's own RowFilter. IsAgente and IsAttivo
        ''' are set to True here, and IdModello is not touched, so the row stays visible after it is
        ''' added as long as NewRowCreate leaves IdModello null or '0'. If either flag were dropped,
        ''' the new row would vanish from the list as soon as the edit ended.
        ''' </summary>
        Public Overrides Function NewRow() As DataRowView
            Dim res As DataRowView = NewRowCreate()

            ' The values must be written after NewRowCreate and before NewRowEndEdit, because the
            ' row returned by NewRowEndEdit is what the caller receives.
            res("IsAgente") = True
            res("IsAttivo") = True
            ' The currency id comes from Tools.GenericTools.DefaultValutaId and is read at the
            ' moment the row is created, so later changes to that default do not alter existing
            ' rows.
            res("IdValuta") = Tools.GenericTools.DefaultValutaId
            res("IsPersonaGiuridica") = True

            Return NewRowEndEdit(res)
        End Function

        ''' <summary>
        ''' Creates the AnagraficaDataControl only when the base property reports no control, and
        ''' assigns it to DataControl. Whatever MyBase.EditControl then reports is returned, so
        ''' repeated reads reuse the same control instead of building a new one.
        ''' </summary>
        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If MyBase.EditControl Is Nothing Then
                    DataControl = New AnagraficaDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        ''' <summary>
        ''' The form is created lazily on the first edit and kept in DataForm for later edits. The
        ''' row, template mode and add/delete permissions are passed unchanged to MyBase.Edit, which
        ''' does the actual editing.
        ''' </summary>
        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New AnagraficaDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Same table and same editors as Agenti, but it selects and creates rows flagged IsCapoArea
    ''' instead of IsAgente.
    ''' </summary>
    Friend Class CapiArea
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Anagrafiche
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "CapiArea"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.CapiArea
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Nessuno
            End Get
        End Property

        Public Overrides ReadOnly Property RowFilter() As String
            Get
                ' Keeps only active, non-model rows whose IsCapoArea flag is True. A row can carry
                ' both IsAgente and IsCapoArea, and such a row then appears in both lists.
                Return "Isnull(IdModello,'0') = '0' And IsCapoArea = True And IsAttivo=True"
            End Get
        End Property

        ''' <summary>
        ''' Sets IsCapoArea and IsAttivo to True so the new row matches the filter above, and fills
        ''' the same currency and IsPersonaGiuridica defaults as Agenti.
        ''' </summary>
        Public Overrides Function NewRow() As DataRowView
            Dim res As DataRowView = NewRowCreate()

            res("IsCapoArea") = True
            res("IsAttivo") = True
            res("IdValuta") = Tools.GenericTools.DefaultValutaId
            res("IsPersonaGiuridica") = True

            Return NewRowEndEdit(res)
        End Function

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If MyBase.EditControl Is Nothing Then
                    DataControl = New AnagraficaDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New AnagraficaDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Same table and editors as Agenti, but it is keyed on the IsVettore flag. Its members are
    ''' declared in a different order, which has no effect on behaviour.
    ''' </summary>
    Friend Class Vettori
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Anagrafiche
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Vettori"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Vettori
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Nessuno
            End Get
        End Property

        Public Overrides ReadOnly Property RowFilter() As String
            Get
                ' Active, non-model rows with IsVettore = True. Rows of the shared table that have
                ' none of the three role flags appear in none of these three lists.
                Return "Isnull(IdModello,'0') = '0' And IsVettore = True And IsAttivo=True"
            End Get
        End Property

        ''' <summary>
        ''' Uses the same AnagraficaDataForm type as Agenti and CapiArea. Each Feature instance
        ''' still keeps its own DataForm reference.
        ''' </summary>
        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New AnagraficaDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
        End Sub

        ''' <summary>
        ''' Sets IsVettore and IsAttivo to True so the added row stays visible under RowFilter. The
        ''' remaining defaults match the other two role lists.
        ''' </summary>
        Public Overrides Function NewRow() As DataRowView
            Dim res As DataRowView = NewRowCreate()

            res("IsVettore") = True
            res("IsAttivo") = True
            res("IdValuta") = Tools.GenericTools.DefaultValutaId
            res("IsPersonaGiuridica") = True

            Return NewRowEndEdit(res)
        End Function

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If MyBase.EditControl Is Nothing Then
                    DataControl = New AnagraficaDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A plain lookup table edited with the generic SimpleDataControl and SimpleDataForm. It is
    ''' marked Occasional and filed under Tabelle.
    ''' </summary>
    Friend Class AreeGeografiche
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        ''' <summary>
        ''' Overrides the base frequency with Occasional. Classes without this override keep the
        ''' base Feature's value.
        ''' </summary>
        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.AreeGeografiche
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Aree geografiche"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Aree
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        ''' <summary>
        ''' Unlike Agenti, this getter tests the DataControl field directly rather than
        ''' MyBase.EditControl before creating the SimpleDataControl. Either way, the property
        ''' returns what the base reports after the assignment.
        ''' </summary>
        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New SimpleDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        ''' <summary>
        ''' SimpleDataForm pairs with the SimpleDataControl above. The form is created only once per
        ''' Feature instance and then reused.
        ''' </summary>
        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New SimpleDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' A generic lookup over DataKeys.CausaliDocumenti. It has no row filter and no NewRow
    ''' override, so the base Feature decides which rows are shown and what a new row contains.
    ''' </summary>
    Friend Class CausaliDocumento
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.CausaliDocumenti
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Causali documento"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.CausaliDocumento
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New SimpleDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New SimpleDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Uses its own CausaleIVADataControl and CausaleIVADataForm instead of the generic pair. It
    ''' leaves Frequency at the base default.
    ''' </summary>
    Friend Class CausaliIVA
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.CausaliIVA
            End Get
        End Property


        Public Overrides ReadOnly Property Name As String
            Get
                Return "Causali IVA"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.CausaliIVA
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        ''' <summary>
        ''' Creates the dedicated CausaleIVADataControl once. The getter returns the base property's
        ''' value, so a control set elsewhere through DataControl is not replaced.
        ''' </summary>
        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New CausaleIVADataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New CausaleIVADataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' A generic lookup over DataKeys.CategorieAnagrafiche using the Simple editors, with
    ''' Occasional frequency.
    ''' </summary>
    Friend Class CategorieAnagrafiche
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.CategorieAnagrafiche
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Categorie anagrafiche"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.CategorieAnagrafiche
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New SimpleDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New SimpleDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' A generic lookup over DataKeys.Nazioni, built exactly like AreeGeografiche apart from the
    ''' key, name and tag.
    ''' </summary>
    Friend Class Nazioni
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Nazioni
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Nazioni"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Nazioni
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New SimpleDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New SimpleDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Payment terms table. It is the only class here that switches the Templates command on, and
    ''' its RowFilter hides rows whose IdModello is set, so model rows are kept out of the main
    ''' list.
    ''' </summary>
    Friend Class Pagamenti
        Inherits Feature

        Public Sub New()
            MyBase.New()
            ' Templates is enabled before Printing is disabled. The two flags are independent, so
            ' the order of these lines does not matter.
            MyBase.SupportedCommand(SupportedCommands.Templates) = True
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        ''' <summary>
        ''' Supplies a specific icon from the project resources. Classes without this override use
        ''' the base Feature's image.
        ''' </summary>
        Public Overrides ReadOnly Property Image As Image
            Get
                Return My.Resources.Pagamenti
            End Get
        End Property


        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Pagamenti
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Pagamenti"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Pagamenti
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New PagamentoDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New PagamentoDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
        End Sub

        ''' <summary>
        ''' The same ISNULL test as the role lists, but without any flag or active check. A row
        ''' passes when IdModello is null or '0', so for example a disabled payment term with no
        ''' model is still listed.
        ''' </summary>
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0'"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Payment method lookup with dedicated ModalitàPagamento editors and Occasional frequency. The
    ''' accented identifiers must match the enum members and resource names exactly.
    ''' </summary>
    Friend Class ModalitàPagamento
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub


        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.ModalitàPagamento
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Modalità di pagamento"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.ModalitàPagamento
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New ModalitàPagamentoDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New ModalitàPagamentoDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Currency table with its own icon and the ValutaDataControl and ValutaDataForm editors. Its
    ''' Tag is ExtendedList.Valuta, singular, unlike the plural class name.
    ''' </summary>
    Friend Class Valute
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property Image As Image
            Get
                Return My.Resources.Valute
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Valute
            End Get
        End Property

        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property


        Public Overrides ReadOnly Property Name As String
            Get
                Return "Valute"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Valuta
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                ' Like Agenti, this getter tests MyBase.EditControl rather than the DataControl
                ' field before creating the ValutaDataControl.
                If MyBase.EditControl Is Nothing Then
                    DataControl = New ValutaDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New ValutaDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Department table with dedicated Reparto editors. The constructor leaves every command flag
    ''' at the base default, so printing stays as the base Feature sets it.
    ''' </summary>
    Friend Class Reparti
        Inherits Feature

        ''' <summary>
        ''' Only calls the base constructor. No command support is changed here.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Reparti
            End Get
        End Property


        Public Overrides ReadOnly Property Name As String
            Get
                Return "Reparti"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Reparti
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New RepartoDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New RepartoDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Product category lookup over DataKeys.CategorieMerceologiche, using the Simple editors and
    ''' Occasional frequency.
    ''' </summary>
    Friend Class CategorieMerceologiche
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.CategorieMerceologiche
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Categorie merceologiche"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.CategorieMerceologiche
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New SimpleDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New SimpleDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Product group lookup using the Simple editors. It declares Frequency after Name, which has
    ''' no effect on behaviour.
    ''' </summary>
    Friend Class GruppiMerceologici
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.GruppiMerceologici
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Gruppi merceologici"
            End Get
        End Property

        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                ' The tag member is named Gruppi rather than matching the class name, so searches
                ' by name need care.
                Return ExtendedList.Gruppi
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New SimpleDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New SimpleDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Warehouse table with its own icon and the Magazzino editors. It does not override Frequency.
    ''' </summary>
    Friend Class Magazzini
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property Image As Image
            Get
                Return My.Resources.Magazzini
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Magazzini
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Magazzini"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Magazzini
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New MagazzinoDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New MagazzinoDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class
    ''' <summary>
    ''' Brand lookup over DataKeys.Marche using the Simple editors and Occasional frequency.
    ''' </summary>
    Friend Class Marche

        Inherits Feature
        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False

        End Sub
        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Marche
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Marche"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Marche
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property
        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New SimpleDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New SimpleDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class
    ''' <summary>
    ''' Manufacturer lookup over DataKeys.Produttori using the Simple editors. It does not override
    ''' Frequency.
    ''' </summary>
    Friend Class Produttori

        Inherits Feature
        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False

        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Produttori
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Produttori"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Produttori
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property
        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New SimpleDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New SimpleDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class
  
    ''' <summary>
    ''' Size table with dedicated Taglia editors. The constructor changes no command flags, so
    ''' printing is left at the base default.
    ''' </summary>
    Friend Class Taglie
        Inherits Feature

        Public Sub New()
            MyBase.New()
        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Taglie
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Taglie"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Taglie
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                ' Tests MyBase.EditControl before creating the TagliaDataControl, so a control
                ' already reported by the base is kept.
                If MyBase.EditControl Is Nothing Then
                    DataControl = New TagliaDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New TagliaDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)

        End Sub

    End Class

    ''' <summary>
    ''' Article master table. It is the only class here with eager editor creation, label printing,
    ''' cloning, a default search field and a keyboard shortcut.
    ''' </summary>
    Friend Class Articoli
        Inherits Feature

        Public Sub New()
            MyBase.New()
            ' Both editors are built in the constructor, so the lazy checks in EditControl and
            ' Edit create new ones only if DataControl or DataForm is later set back to Nothing.
            DataControl = New ArticoloDataControl()
            DataForm = New ArticoliDataForm()
            ' Enables label printing and the Clone command. Clona below supplies the
            ' article-specific copy logic.
            MyBase.SupportedCommand(SupportedCommands.PrintLabels) = True
            MyBase.SupportedCommand(SupportedCommands.Clone) = True
        End Sub

        Public Overrides ReadOnly Property Image As Image
            Get
                Return My.Resources.Articoli
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Articoli
            End Get
        End Property

        ''' <summary>
        ''' Returns the column used as the default search target, "Codice". It must match a column
        ''' name in the Articoli table.
        ''' </summary>
        Public Overrides ReadOnly Property DefaultSearchField As String
            Get
                Return "Codice"
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Articoli"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Articolo
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        ''' <summary>
        ''' Normally finds the control already set by the constructor. The fallback creates the same
        ''' ArticoloDataControl type if the field was cleared.
        ''' </summary>
        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New ArticoloDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        ''' <summary>
        ''' Creates the ArticoliDataForm only if the constructor's instance was cleared, then defers
        ''' to MyBase.Edit with the same arguments.
        ''' </summary>
        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None,
                                  Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New ArticoliDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
        End Sub

        ''' <summary>
        ''' Copies an article and makes the copy usable. It gives the copy a code not yet present in
        ''' the loaded table, zeroes the cost fields, copies the component rows if the article is
        ''' composite, and then opens the copy for editing. When CloneRow returns Nothing, the
        ''' method stops before any of this.
        ''' </summary>
        Public Overrides Sub Clona(row As DataRowView)
            ' CloneRow supplies the new row. Later steps read res("Id") from it, so the clone must
            ' already carry its own Id when it is returned.
            Dim res As DataRowView = CloneRow(row)
            If res Is Nothing Then Return

            Dim nuovoCodice As String
            ' The column's MaxLength caps the code length, so the suffix logic below trims the
            ' original code to make room for the suffix.
            Dim lunghezzaCodice As Short = row.Row.Table.Columns("Codice").MaxLength
            Dim codices() As DataRow

            'gestione clone codice
            Dim i As Integer = 1
            ' Tries "-copia1", "-copia2" and so on until no row in the same DataTable has the
            ' candidate code. Only rows already loaded in that table are checked.
            Dim suffix As String
            Do
                suffix = "-copia" + i.ToString
                ' If the original code plus the suffix fits, the suffix is appended. For example,
                ' with MaxLength 10 and code "ABC": 10 - (3 + 7) = 0, which is not negative, so
                ' the candidate is "ABC-copia1".
                If lunghezzaCodice - (row("Codice").ToString.Length + suffix.Length) >= 0 Then
                    nuovoCodice = row("Codice").ToString + suffix
                Else
                    ' Otherwise the code is cut so that code plus suffix equals MaxLength exactly.
                    ' For example, with MaxLength 10, code "ABCDEF" and suffix "-copia1": 10 - (6
                    ' + 7) = -3, so Substring(0, 10 - 7 = 3) gives "ABC", and the candidate is
                    ' "ABC-copia1".
                    nuovoCodice = row("Codice").ToString.Substring(0, lunghezzaCodice - suffix.Length) + suffix
                End If
                ' Single quotes are doubled so that a code such as D'A becomes the literal 'D''A'
                ' inside the Select expression instead of ending the string early.
                codices = row.Row.Table.Select("Codice = '" + nuovoCodice.Replace("'", "''") + "'")
                ' The counter advances before the exit test, so the next pass tries the following
                ' suffix. Because the suffix grows by one digit at 10, trimming may start only at
                ' that point for long codes.
                i += 1
            Loop Until codices.Length = 0
            ' The unique code is written only after the loop, so the clone never holds a candidate
            ' that collided with an existing row.
            res("Codice") = nuovoCodice

            ' Cost figures are not carried over: average and last cost both start at 0 on the
            ' copy.
            res("CostoMedio") = 0
            res("CostoUltimo") = 0


            'copio anche la distinta delle materie se esiste
            If res("IsComposto") = True Then
                ' Both views follow the FK_Articoli_Componenti relation, one from the source
                ' article and one from the clone. New child rows added through the clone's view
                ' are therefore linked to the clone.
                Dim figlioComp As DataView = row.CreateChildView("FK_Articoli_Componenti")
                Dim cloneFiglioComp As DataView = res.CreateChildView("FK_Articoli_Componenti")

                ' Each component row of the source becomes a new row under the clone. BeginEdit
                ' and EndEdit wrap the three assignments so that each child row is committed once,
                ' complete.
                For Each figlio As DataRowView In figlioComp
                    Dim clone As DataRowView = cloneFiglioComp.AddNew
                    With clone
                        .BeginEdit()
                        ' The composite id points at the clone's Id, while the component id and
                        ' the required quantity are copied from the source row.
                        .Item("IdComposto") = res("Id")
                        .Item("IdComponente") = figlio("IdComponente")
                        .Item("QuantitàNecessaria") = figlio("QuantitàNecessaria")
                        .EndEdit()
                    End With
                Next figlio
            End If

            ' Called after the code, costs and components are set, so the editor opens on the
            ' finished copy.
            EditAddedRow(res)
        End Sub

        ''' <summary>
        ''' The only default for a new article is DataInserimento. It is set between NewRowCreate
        ''' and NewRowEndEdit, like the defaults in the other NewRow overrides.
        ''' </summary>
        Public Overrides Function NewRow() As DataRowView
            Dim res As DataRowView = NewRowCreate()
            ' Now.Date drops the time part, so every article added on the same day gets the same
            ' stored date.
            res("DataInserimento") = Now.Date
            Return NewRowEndEdit(res)
        End Function

        ''' <summary>
        ''' Binds Ctrl+T to this feature. No other class in this file overrides Shortcut.
        ''' </summary>
        Public Overrides ReadOnly Property Shortcut As Windows.Forms.Shortcut
            Get
                Return Windows.Forms.Shortcut.CtrlT
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Services table with dedicated Prestazione editors. The constructor changes no command flags,
    ''' so printing is left at the base default.
    ''' </summary>
    Friend Class Prestazioni
        Inherits Feature

        Public Sub New()
            MyBase.New()
        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Prestazioni
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Prestazioni"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Prestazioni
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New PrestazioneDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New PrestazioneDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
        End Sub
    End Class

    ''' <summary>
    ''' Expenses table with dedicated Spesa editors and printing switched off. Its EditControl
    ''' getter tests MyBase.EditControl before creating the SpesaDataControl.
    ''' </summary>
    Friend Class Spese
        Inherits Feature

        Public Sub New()
            MyBase.New()
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Spese
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Spese"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Spese
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl As DataControl
            Get
                If MyBase.EditControl Is Nothing Then
                    DataControl = New SpesaDataControl()
                End If
                Return MyBase.EditControl
            End Get
        End Property

        Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
            If DataForm Is Nothing Then
                DataForm = New SpesaDataForm()
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
        End Sub
    End Class

    ''' <summary>
    ''' Lists DataKeys.Modelli rows without allowing changes through the standard commands. It has
    ''' no EditControl or Edit override, so no editor type is bound here.
    ''' </summary>
    Friend Class Modelli
        Inherits Feature

        Public Sub New()
            MyBase.New()
            ' Adding and editing are switched off both in the form-based commands and in their
            ' grid variants. If only one of each pair were disabled, rows could still be changed
            ' through the other.
            MyBase.SupportedCommand(SupportedCommands.AddNew) = False
            MyBase.SupportedCommand(SupportedCommands.Edit) = False
            MyBase.SupportedCommand(SupportedCommands.GridAddNew) = False
            MyBase.SupportedCommand(SupportedCommands.GridEdit) = False
            MyBase.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property Frequency As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property


        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Modelli
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Modelli"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Modelli
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Address table filed under Nessuno, like the three role lists. It overrides no editor,
    ''' filter, frequency or command flag, so every other behaviour comes from the base Feature.
    ''' </summary>
    Friend Class Indirizzi
        Inherits Feature

        Public Sub New()
            MyBase.New()
        End Sub

        Public Overrides ReadOnly Property DataKey As DataKeys
            Get
                Return DataProvider.DataKeys.Indirizzi
            End Get
        End Property

        Public Overrides ReadOnly Property Name As String
            Get
                Return "Indirizzi"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag As ExtendedList
            Get
                Return ExtendedList.Indirizzi
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
            Get
                Return ApplicationFolders.Nessuno
            End Get
        End Property

    End Class

End Namespace
