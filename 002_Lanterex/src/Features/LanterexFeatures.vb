' Defines the application's feature entries for the Magazzino, Tabelle, Vendite and Acquisti
' folders, each as a Friend class deriving from Feature or Documenti. Each class answers the host
' through overridden read-only properties: which data key to load, the display name, the
' ExtendedList tag, the folder, and optionally an icon, row filter and keyboard shortcut.
' Constructors switch entries of SupportedCommand on or off to decide which commands apply to that
' feature. Editing features assign their DataControl and DataForm before delegating to the base
' EditControl and Edit. New records are built in three steps: NewRowCreate, then the class's
' defaults, then NewRowEndEdit; for document features the defaults satisfy the class's own
' RowFilter, so a new row appears in the list it was created from.
Imports Lanterex.Features.ApplicationManager
Imports Janus.Windows.UI.CommandBars
Namespace Features

#Region " Magazzino "

    ''' <summary>
    ''' Bare lookup feature: only the identity properties are overridden, so its commands, editing
    ''' controls, icon and new-row behaviour all come from the Feature base. It returns
    ''' ApplicationFolders.Nessuno as its folder, unlike every other class here.
    ''' </summary>
    Friend Class Colori
        Inherits Feature

        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Colori
            End Get
        End Property

        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Colori"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.Colori
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Nessuno
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Read-oriented view over the Giacenze data key, placed in the Magazzino folder with its own
    ''' icon.
    ''' </summary>
    Friend Class Giacenze
        Inherits Feature

        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Giacenze
            End Get
        End Property

        ''' <summary>
        ''' Supplies IdArticolo as the default search field; no other class here overrides
        ''' DefaultSearchField, so they keep the base value.
        ''' </summary>
        Public Overrides ReadOnly Property DefaultSearchField() As String
            Get
                Return "IdArticolo"
            End Get
        End Property

        ''' <summary>
        ''' Turns off editing, single-item printing and the reading pane, and explicitly turns
        ''' PrintList on, so printing the whole list is the only print command this constructor
        ''' enables.
        ''' </summary>
        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Editing) = False
            Me.SupportedCommand(SupportedCommands.PrintList) = True
            Me.SupportedCommand(SupportedCommands.PrintItem) = False
            Me.SupportedCommand(SupportedCommands.ReadingPane) = False
        End Sub

        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Giacenze"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.Giacenze
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Magazzino
            End Get
        End Property

        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.Giacenze
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Table of Magazzino causali, listed under Tabelle, with its own edit control and form and
    ''' preset values for new rows.
    ''' </summary>
    Friend Class CausaliMagazzino
        Inherits Feature

        Public Sub New()
            ' Disables the general Printing command; no other print setting is changed here.
            Me.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        ''' <summary>
        ''' Only class here that reports FrequencyMode.Occasional; the rest keep whatever Frequency
        ''' the base returns.
        ''' </summary>
        Public Overrides ReadOnly Property Frequency() As FrequencyMode
            Get
                Return FrequencyMode.Occasional
            End Get
        End Property

        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.CausaliMagazzino
            End Get
        End Property

        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Causali magazzino"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.CausaliMagazzino
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        ''' <summary>
        ''' Creates the CausaleMagazzinoDataControl only when DataControl is still Nothing, so later
        ''' reads reuse the same instance. The base getter is then called with the field already
        ''' set.
        ''' </summary>
        Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New Forms.DataControls.CausaleMagazzinoDataControl
                End If
                Return MyBase.EditControl
            End Get
        End Property

        ''' <summary>
        ''' Same lazy pattern for the form: CausaleMagazzinoDataForm is created on the first Edit
        ''' call and reused afterwards. It must be assigned before MyBase.Edit runs, because the
        ''' base call comes last.
        ''' </summary>
        Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
            If Me.DataForm Is Nothing Then
                Me.DataForm = New Forms.DataForms.CausaleMagazzinoDataForm
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
        End Sub

        ''' <summary>
        ''' Defaults are written between NewRowCreate and NewRowEndEdit, and the row handed back is
        ''' the one NewRowEndEdit returns. Every new causale therefore starts with IsCarico = True
        ''' and Tipo = ModificaInventario until the user changes them.
        ''' </summary>
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IsCarico") = True
            row("Tipo") = Enums.CausaliMagazzino.Causale.ModificaInventario
            Return MyBase.NewRowEndEdit(row)
        End Function

    End Class
#End Region

#Region " Prima nota "

    ''' <summary>
    ''' Prima nota causali table, also under Tabelle. It overrides no NewRow, so new rows get only
    ''' the base defaults.
    ''' </summary>
    Friend Class CausaliPrimaNota
        Inherits Feature

        Public Sub New()
            ' Printing is switched off for this table, just as for CausaliMagazzino.
            Me.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.CausaliPrimaNota
            End Get
        End Property

        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Causali di prima nota"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.CausaliPrimaNota
            End Get
        End Property

        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Tabelle
            End Get
        End Property

        ''' <summary>
        ''' Uses the general SimpleDataControl rather than a dedicated control. It is created once,
        ''' on the first read while DataControl is Nothing.
        ''' </summary>
        Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
            Get
                If DataControl Is Nothing Then
                    DataControl = New Forms.DataControls.SimpleDataControl
                End If
                Return MyBase.EditControl
            End Get
        End Property

        ''' <summary>
        ''' Pairs the simple control with SimpleDataForm, created lazily on the first Edit and kept
        ''' for later calls.
        ''' </summary>
        Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
            If Me.DataForm Is Nothing Then
                Me.DataForm = New Forms.DataForms.SimpleDataForm
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
        End Sub

    End Class

#End Region

#Region " Vendite "

#Region " Documenti "

    ''' <summary>
    ''' Customer orders: one of several Documenti features that share the Documenti data key and are
    ''' told apart only by IdTipoDocumento in RowFilter and NewRow.
    ''' </summary>
    Friend Class OrdiniClienti
        Inherits Documenti

        Public Sub New()
            ' Enables the Templates command, as every Documenti-derived class here does.
            Me.SupportedCommand(SupportedCommands.Templates) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.Ordine
            End Get
        End Property
        ''' <summary>
        ''' Releases the order's Impegni through Tools.Merci.Giacenze.AnnullaImpegni before the base
        ''' delete runs, while the row is still available to be read.
        ''' </summary>
        Public Overrides Function Delete(ByVal row As System.Data.DataRowView) As DeleteResult
            ' Any exception from releasing the Impegni is only shown to the user. Execution then
            ' falls through, so the row is still deleted even if that step failed.
            Try
                Tools.Merci.Giacenze.AnnullaImpegni(row)
            Catch ex As Exception
                Tools.GenericTools.ShowMessage(ex)
            End Try
            ' The DeleteResult comes entirely from the base Delete; the try block has no effect on
            ' the value returned.
            Return MyBase.Delete(row)
        End Function
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Ordini clienti"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.OrdiniCliente
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        ''' <summary>
        ''' DataView filter syntax: Isnull(IdModello,'0') turns a null IdModello into '0'. Only rows
        ''' whose IdModello is null or '0' pass, combined with the order type. The enum is appended
        ''' as its numeric value, so the missing space after "=" does not change the expression.
        ''' </summary>
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento =" & Enums.Documenti.Tipo.OrdineCliente
            End Get
        End Property
        ''' <summary>
        ''' Sets the same IdTipoDocumento that RowFilter tests, so the new row passes the filter and
        ''' shows in this list. Classe is set to Regolare.
        ''' </summary>
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.OrdineCliente
            row("Classe") = Enums.Documenti.Classe.Regolare
            ' The numeric part of the document number is taken from NewDocumentNumber for this
            ' document type, so each type has its own numbering.
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.OrdineCliente)
            Return MyBase.NewRowEndEdit(row)
        End Function
        Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
            Get
                ' Ctrl+O is this feature's shortcut. Each class here that overrides Shortcut uses
                ' a different key.
                Return System.Windows.Forms.Shortcut.CtrlO
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Customer quotes: same pattern as the orders, keyed on PreventivoCliente, with Ctrl+E. It has
    ''' no Delete override, so deleting a quote does not call AnnullaImpegni.
    ''' </summary>
    Friend Class PreventiviClienti
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.Preventivo
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Preventivi"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.PreventiviCliente
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento =" & Enums.Documenti.Tipo.PreventivoCliente
            End Get
        End Property
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.PreventivoCliente
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.PreventivoCliente)
            Return MyBase.NewRowEndEdit(row)
        End Function
        Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
            Get
                Return System.Windows.Forms.Shortcut.CtrlE
            End Get
        End Property
    End Class

    ''' <summary>
    ''' DDT feature for customers, filtered and numbered as DDTCliente, with Ctrl+D.
    ''' </summary>
    Friend Class DDTClienti
        Inherits Documenti

        ''' <summary>
        ''' Rif. Janus-715
        ''' Uso un controllo custom, è l'unico documento che permette la ricerca per n. progressivo
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' The control and form are assigned eagerly in the constructor rather than lazily, so
            ' both already exist before any EditControl or Edit call on this feature.
            Me.DataControl = New Forms.DataControls.DocumentoDataControl
            Me.DataForm = New Forms.DataForms.DocumentoDataForm
            Me.SupportedCommand(SupportedCommands.Templates) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.DDT
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "DDT"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.DdtCliente
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento =" & Enums.Documenti.Tipo.DDTCliente
            End Get
        End Property
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.DDTCliente
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.DDTCliente)
            Return MyBase.NewRowEndEdit(row)
        End Function
        Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
            Get
                Return System.Windows.Forms.Shortcut.CtrlD
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Customer returns: no Image and no Shortcut override, so the base supplies both.
    ''' </summary>
    Friend Class ResoClienti
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
        End Sub
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Resi clienti"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.ResiCliente
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento =" & Enums.Documenti.Tipo.ResoCliente
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other document features, this NewRow assigns no NumeroParteNumerica, so the
        ''' number stays at whatever NewRowCreate put there.
        ''' </summary>
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.ResoCliente
            row("Classe") = Enums.Documenti.Classe.Regolare
            Return MyBase.NewRowEndEdit(row)
        End Function
    End Class

    ''' <summary>
    ''' Accompanying invoices; besides Templates, this enables FatturaElettronicaExport, which
    ''' orders, quotes, DDT, returns and pro-forma do not.
    ''' </summary>
    Friend Class FattAccClienti
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
            Me.SupportedCommand(SupportedCommands.FatturaElettronicaExport) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.FatturaAccompagnatoria
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Fatture accompagnatorie"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.FattureAccompagnatorie
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento =" & Enums.Documenti.Tipo.FatturaAccompagnatoria
            End Get
        End Property
        ''' <summary>
        ''' Same numbering as the other documents. It also adds the year text described on the
        ''' preference check below.
        ''' </summary>
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.FatturaAccompagnatoria
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.FatturaAccompagnatoria)
            ' When the NumeroDocumentoConAnno preference is on, NumeroParteTesto gets the current
            ' year as text from Now.Year.ToString, so the number has a text part next to the
            ' numeric one. When the preference is off, NumeroParteTesto is left as NewRowCreate
            ' set it.
            If Tools.GenericTools.Preferenze.NumeroDocumentoConAnno Then
                row("NumeroParteTesto") = Now.Year.ToString
            End If
            Return MyBase.NewRowEndEdit(row)
        End Function
        Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
            Get
                Return System.Windows.Forms.Shortcut.CtrlA
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Lists, numbers and creates rows of type FatturaCliente, while reporting the
    ''' FattureCorrispettivi tag. It has no Shortcut override.
    ''' </summary>
    Friend Class FattAccontoClienti
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
            Me.SupportedCommand(SupportedCommands.FatturaElettronicaExport) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.FatturaAcconto
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Fatture acconto"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.FattureCorrispettivi
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        ''' <summary>
        ''' Filters on FatturaCliente, the same type NewRow writes, so created rows appear in this
        ''' list.
        ''' </summary>
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento =" & Enums.Documenti.Tipo.FatturaCliente
            End Get
        End Property
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.FatturaCliente
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.FatturaCliente)
            If Tools.GenericTools.Preferenze.NumeroDocumentoConAnno Then
                row("NumeroParteTesto") = Now.Year.ToString
            End If
            Return MyBase.NewRowEndEdit(row)
        End Function
    End Class

    ''' <summary>
    ''' Deferred invoices: the only document feature here whose list covers several IdTipoDocumento
    ''' values instead of one.
    ''' </summary>
    Friend Class FattDifClienti
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
            Me.SupportedCommand(SupportedCommands.FatturaElettronicaExport) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.FatturaDifferita
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Fatture differite"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.FattureDifferite
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        ''' <summary>
        ''' The shared OR list is wrapped in parentheses before the IdModello test is ANDed on. AND
        ''' binds tighter than OR, so without them the IdModello condition would apply only to the
        ''' last type in the list. Result shape: "(IdTipoDocumento = a OR ... OR IdTipoDocumento =
        ''' m) AND Isnull(IdModello,'0') = '0'".
        ''' </summary>
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Dim sbFatt As Text.StringBuilder = FattDifClienti.GetFatturaDifferitaFilter()
                sbFatt.Insert(0, "(")
                sbFatt.Append(") AND Isnull(IdModello,'0') = '0'")
                Return sbFatt.ToString
            End Get
        End Property
        ''' <summary>
        ''' Builds an OR chain of thirteen equality tests: FatturaDifferita plus twelve
        ''' FatturaElettronica variants. It is Shared, so callers can use the filter without an
        ''' instance. A StringBuilder is returned so callers such as RowFilter can insert and append
        ''' around it before calling ToString.
        ''' </summary>
        Public Shared Function GetFatturaDifferitaFilter(Optional ByVal useIdPrefix As Boolean = True) As System.Text.StringBuilder
            Dim sbFatt As New Text.StringBuilder
            ' useIdPrefix picks the column name: True (the default) gives "IdTipoDocumento", False
            ' gives "TipoDocumento". This lets the same list match tables that name the column
            ' either way.
            Dim idPrefix As String = If(useIdPrefix, "Id", "")
            'Rif. Janus-385
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaAD_SDI)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaAD_PA_Forfettaria)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaAD_PA_Ordinaria)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaAD_SDIB2B)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaDB_SDI)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaDB_PA_Forfettaria)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaDB_PA_Ordinaria)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaDB_SDIB2B)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaDF_SDI)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaDF_PA_Forfettaria)))
            sbFatt.Append(String.Format("{0}TipoDocumento = {1} OR ", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaDF_PA_Ordinaria)))
            ' The final term has no trailing " OR ", so the chain is a complete expression that
            ' can be wrapped or combined as it stands.
            sbFatt.Append(String.Format("{0}TipoDocumento = {1}", idPrefix, Convert.ToInt32(Enums.Documenti.Tipo.FatturaElettronicaDF_SDIB2B)))
            Return sbFatt
        End Function
        ''' <summary>
        ''' New rows are always created as FatturaDifferita, the first type in the filter. The
        ''' electronic variants match the list but are never produced by this NewRow.
        ''' </summary>
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.FatturaDifferita
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.FatturaDifferita)
            If Tools.GenericTools.Preferenze.NumeroDocumentoConAnno Then
                row("NumeroParteTesto") = Now.Year.ToString
            End If
            Return MyBase.NewRowEndEdit(row)
        End Function
        Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
            Get
                ' Ctrl+F opens this feature.
                Return System.Windows.Forms.Shortcut.CtrlF
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Professional invoices: FatturaProfessionista type, export enabled, year text added under the
    ''' same preference, and no Shortcut override.
    ''' </summary>
    Friend Class FattProfClienti
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
            Me.SupportedCommand(SupportedCommands.FatturaElettronicaExport) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.FatturaProfessionisti
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Fatture professionisti"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.FattureProfessionisti
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                ' Has the same structure as the other single-type filters; the space after "="
                ' here makes no difference to the parsed expression.
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento = " & Enums.Documenti.Tipo.FatturaProfessionista
            End Get
        End Property
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.FatturaProfessionista
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.FatturaProfessionista)
            If Tools.GenericTools.Preferenze.NumeroDocumentoConAnno Then
                row("NumeroParteTesto") = Now.Year.ToString
            End If
            Return MyBase.NewRowEndEdit(row)
        End Function
    End Class

    ''' <summary>
    ''' Pro-forma invoices have Templates but no electronic export, and no Image override.
    ''' </summary>
    Friend Class FattProForma
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
        End Sub

        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Fatture pro-forma"
            End Get
        End Property

        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.FattureProForma
            End Get
        End Property

        Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
            Get
                Return System.Windows.Forms.Shortcut.CtrlP
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento = " & Enums.Documenti.Tipo.FatturaProForma
            End Get
        End Property
        ''' <summary>
        ''' Numbered like the other documents, but NumeroParteTesto is never set here, whatever the
        ''' NumeroDocumentoConAnno preference says.
        ''' </summary>
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.FatturaProForma
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.FatturaProForma)
            Return MyBase.NewRowEndEdit(row)
        End Function
    End Class

    ''' <summary>
    ''' Customer credit notes: NotaCreditoCliente type, electronic export, optional year text,
    ''' Ctrl+N.
    ''' </summary>
    Friend Class NoteCreditoClienti
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
            Me.SupportedCommand(SupportedCommands.FatturaElettronicaExport) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.NotaCredito
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Note credito"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.NoteCreditoCliente
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento =" & Enums.Documenti.Tipo.NotaCreditoCliente
            End Get
        End Property
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.NotaCreditoCliente
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.NotaCreditoCliente)
            If Tools.GenericTools.Preferenze.NumeroDocumentoConAnno Then
                row("NumeroParteTesto") = Now.Year.ToString
            End If
            Return MyBase.NewRowEndEdit(row)
        End Function
        Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
            Get
                Return System.Windows.Forms.Shortcut.CtrlN
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Customer debit notes: same as credit notes but typed NotaDebitoCliente, with no Shortcut
    ''' override.
    ''' </summary>
    Friend Class NoteDebitoClienti
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
            Me.SupportedCommand(SupportedCommands.FatturaElettronicaExport) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.NotaDebito
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Note debito"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.NoteDebitoCliente
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento =" & Enums.Documenti.Tipo.NotaDebitoCliente
            End Get
        End Property
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.NotaDebitoCliente
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.NotaDebitoCliente)
            If Tools.GenericTools.Preferenze.NumeroDocumentoConAnno Then
                row("NumeroParteTesto") = Now.Year.ToString
            End If
            Return MyBase.NewRowEndEdit(row)
        End Function
    End Class

    ''' <summary>
    ''' Fiscal invoices/receipts: FatturaFiscaleCliente type, electronic export, optional year text,
    ''' Ctrl+I.
    ''' </summary>
    Friend Class FattRicFisClienti
        Inherits Documenti

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Templates) = True
            Me.SupportedCommand(SupportedCommands.FatturaElettronicaExport) = True
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.RicevutaFiscale
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Fatture/ricevute fiscali"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.FattureRicevuteFiscali
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento =" & Enums.Documenti.Tipo.FatturaFiscaleCliente
            End Get
        End Property
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("IdTipoDocumento") = Enums.Documenti.Tipo.FatturaFiscaleCliente
            row("Classe") = Enums.Documenti.Classe.Regolare
            row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.FatturaFiscaleCliente)
            If Tools.GenericTools.Preferenze.NumeroDocumentoConAnno Then
                row("NumeroParteTesto") = Now.Year.ToString
            End If
            Return MyBase.NewRowEndEdit(row)
        End Function
        Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
            Get
                Return System.Windows.Forms.Shortcut.CtrlI
            End Get
        End Property
    End Class

#End Region

#Region " Listini "

    ''' <summary>
    ''' Sales price lists, on the Listini data key rather than Documenti, with a dedicated control
    ''' and form and list printing disabled.
    ''' </summary>
    Friend Class ListiniClienti
        Inherits Feature

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.PrintList) = False
        End Sub
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Listini
            End Get
        End Property
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.ListiniClienti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Listini"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.ListiniCliente
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        ''' <summary>
        ''' Only lists of type Vendita are shown. NewRow writes the same TipoListino, so a newly
        ''' created list passes this filter.
        ''' </summary>
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                Return "TipoListino = " & Enums.Listini.Tipo.Vendita
            End Get
        End Property
        Public Overrides Function NewRow() As System.Data.DataRowView
            Dim row = MyBase.NewRowCreate
            row("TipoListino") = Enums.Listini.Tipo.Vendita
            ' New price lists default to the currency given by Tools.GenericTools.DefaultValutaId.
            row("IdValuta") = Tools.GenericTools.DefaultValutaId
            Return MyBase.NewRowEndEdit(row)
        End Function
        Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
            Get
                ' The ListinoDataControl is created once, when DataControl is still Nothing, then
                ' the base getter runs.
                If DataControl Is Nothing Then
                    DataControl = New Forms.DataControls.ListinoDataControl
                End If
                Return MyBase.EditControl
            End Get
        End Property
        Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
            ' The ListinoDataForm is created on the first Edit call and reused after that.
            If Me.DataForm Is Nothing Then
                Me.DataForm = New Forms.DataForms.ListinoDataForm
            End If
            MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
        End Sub
        Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
            Get
                Return System.Windows.Forms.Shortcut.CtrlL
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Sales prices view on the ListiniArticoli data key. Editing and the reading pane are off;
    ''' label and list printing are on.
    ''' </summary>
    Friend Class PrezziVendita
        Inherits Feature

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Editing) = False
            Me.SupportedCommand(SupportedCommands.ReadingPane) = False
            Me.SupportedCommand(SupportedCommands.PrintLabels) = True
            Me.SupportedCommand(SupportedCommands.PrintList) = True
            Me.SupportedCommand(SupportedCommands.PrintItem) = False
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.PrezziVendita
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.ListiniArticoli
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Prezzi vendita"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.PrezziVendita
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                ' Shares its data key with PrezziAcquisto; only this TipoListino = Vendita filter,
                ' the folder, the icon and the tag tell the two apart.
                Return "TipoListino = " & Enums.Listini.Tipo.Vendita
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Purchase prices counterpart, with the same command settings, placed in the Acquisti folder.
    ''' </summary>
    Friend Class PrezziAcquisto
        Inherits Feature

        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Editing) = False
            Me.SupportedCommand(SupportedCommands.ReadingPane) = False
            Me.SupportedCommand(SupportedCommands.PrintLabels) = True
            Me.SupportedCommand(SupportedCommands.PrintList) = True
            Me.SupportedCommand(SupportedCommands.PrintItem) = False
        End Sub
        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.PrezziAcquisto
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.ListiniArticoli
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Prezzi acquisto"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.PrezziAcquisto
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Acquisti
            End Get
        End Property
        Public Overrides ReadOnly Property RowFilter() As String
            Get
                ' Restricts ListiniArticoli rows to TipoListino = Acquisto.
                Return "TipoListino = " & Enums.Listini.Tipo.Acquisto
            End Get
        End Property
    End Class

#End Region

#Region " Bolle "

    ''' <summary>
    ''' Generates invoices from DDT. It runs entirely through its own data control; filters, find,
    ''' editing, the grid area and printing are all disabled.
    ''' </summary>
    Friend Class FatturazioneDDT
        Inherits Feature

        ''' <summary>
        ''' Every command switched off here leaves the feature without the usual list tools.
        ''' </summary>
        Public Sub New()
            Me.SupportedCommand(SupportedCommands.Filters) = False
            Me.SupportedCommand(SupportedCommands.Find) = False
            Me.SupportedCommand(SupportedCommands.Editing) = False
            Me.SupportedCommand(SupportedCommands.GridArea) = False
            Me.SupportedCommand(SupportedCommands.Printing) = False
        End Sub

        Public Overrides ReadOnly Property Image() As Drawing.Image
            Get
                Return My.Resources.FatturazioneDDT
            End Get
        End Property
        Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
            Get
                Return DataProvider.DataKeys.Documenti
            End Get
        End Property
        Public Overrides ReadOnly Property Name() As String
            Get
                Return "Genera fatture da DDT"
            End Get
        End Property
        Public Overrides ReadOnly Property Tag() As ExtendedList
            Get
                Return ExtendedList.GeneraFattureDDT
            End Get
        End Property
        Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
            Get
                Return ApplicationFolders.Vendite
            End Get
        End Property

        Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
            Get
                ' Unlike the lazy getters above, this assigns a new FatturazioneDDTDataControl on
                ' every read, replacing any earlier instance before the base getter runs.
                DataControl = New Forms.DataControls.FatturazioneDDTDataControl
                Return MyBase.EditControl
            End Get
        End Property

        ''' <summary>
        ''' Empty override: calling Edit on this feature does nothing, and the base Edit is never
        ''' reached, so no DataForm is created.
        ''' </summary>
        Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        End Sub
    End Class

#End Region

#End Region

End Namespace
