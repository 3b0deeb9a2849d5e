' Provides the designer-side part of a data-entry control for an accounting registration, with two
' editable grids: one for registration details and one for VAT details. Each grid gets its own set
' of handlers for custom editing, adding, updating, deleting and cell changes, and both grids get
' identical editing settings. Two lookup views, Partite and Scad, are loaded when each instance is
' built. They sit in fields alongside binding-name strings and flags, where the handlers in the
' rest of the class can reach them.
Imports Lanterex.Objects.RegistrazioneIVA
Imports Lanterex.Objects.RegistrazioneContabile

Imports Lanterex.Tools
Imports Lanterex.Forms

Imports Janus.Windows.GridEX
Imports Lanterex.Objects

Namespace Forms.DataControls
    Partial Public Class RegistrazioneContabileDataControl
        Inherits DataControl

#Region " Codice generato da Progettazione Windows Form "

#End Region

#Region " Windows Form Designer generated code "

        Friend WithEvents cboContoAnagrafica As Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Dim mfScostamenti As Boolean
        Friend WithEvents cboEmissione As MultiColumnDataBoundCombo
        Friend WithEvents cboDataCompetenza As Janus.Windows.CalendarCombo.CalendarCombo
        Friend WithEvents Label22 As System.Windows.Forms.Label

        Dim BindingContoScadenza As String = ""
        Dim BindingContoPartita As String = ""
        Dim TipoAnagrafica As Enums.PianoDeiConti.TipoConto
        ''' <summary>
        ''' VB runs field initializers after MyBase.New and before the rest of the constructor, so
        ''' each new control fetches this view before InitializeComponent runs.
        ''' </summary>
        Dim Partite As DataView = GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Partite)
        ''' <summary>
        ''' Loaded the same way as Partite, once per instance during construction.
        ''' </summary>
        Dim Scad As DataView = GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Scadenze)

#End Region

        ''' <summary>
        ''' The captions, handlers and grid settings all use Dettagli and IVA, so they come after
        ''' InitializeComponent, which by designer convention creates those controls.
        ''' </summary>
        Public Sub New()
            MyBase.New()

            'Questa chiamata è richiesta da Progettazione Windows Form.
            InitializeComponent()

            'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent
            Dettagli.panelGrid.Text = "Dettagli Registrazione"
            Dettagli.panelViews.Text = "Viste su dettagli"
            IVA.panelGrid.Text = "Dettagli IVA"
            IVA.panelViews.Text = "Viste su IVE"

            ' AddingRecord and UpdatingRecord both go to OnUpdatingRecord, so new rows and edited
            ' rows pass through the same handler before they are committed.
            AddHandler Dettagli.GridEX.InitCustomEdit, AddressOf OnInitCustomEdit
            AddHandler Dettagli.GridEX.EndCustomEdit, AddressOf OnEndCustomEdit
            AddHandler Dettagli.GridEX.AddingRecord, AddressOf OnUpdatingRecord
            AddHandler Dettagli.GridEX.RecordAdded, AddressOf OnRecordAdded
            AddHandler Dettagli.GridEX.UpdatingRecord, AddressOf OnUpdatingRecord
            AddHandler Dettagli.GridEX.CellUpdated, AddressOf OnCellUpdated
            AddHandler Dettagli.GridEX.RecordsDeleted, AddressOf OnGridRecordsDeleted

            ' The VAT grid gets a parallel set of handlers with the _IVA suffix, so changing one
            ' grid's behaviour never affects the other.
            AddHandler IVA.GridEX.InitCustomEdit, AddressOf OnInitCustomEdit_IVA
            AddHandler IVA.GridEX.EndCustomEdit, AddressOf OnEndCustomEdit_IVA
            ' As with the details grid, adding and updating a VAT row share a single handler.
            AddHandler IVA.GridEX.AddingRecord, AddressOf OnUpdatingRecord_IVA
            AddHandler IVA.GridEX.UpdatingRecord, AddressOf OnUpdatingRecord_IVA
            AddHandler IVA.GridEX.CellUpdated, AddressOf OnCellUpdated_IVA
            AddHandler IVA.GridEX.RecordAdded, AddressOf OnRecordAdded_IVA
            AddHandler IVA.GridEX.RecordsDeleted, AddressOf OnGridRecordsDeleted_IVA

            ' AutomaticSort off keeps rows in the order they were entered. CellUpdate mode commits
            ' changes per cell, so CellUpdated fires as each cell is left. Enter moves to the next
            ' cell, and new rows are entered at the bottom.
            With Dettagli.GridEX
                .AutomaticSort = False
                .AllowInsert = True
                .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
                .CellToolTip = Janus.Windows.GridEX.CellToolTip.Key
                .GroupByBoxVisible = False
                .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
                .DelayEditionOnClick = False
                .AutoEdit = True
                .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
            End With


            ' Same settings as the details grid, so keyboard entry works the same way on both
            ' tabs.
            With IVA.GridEX
                .AutomaticSort = False
                .AllowInsert = True
                .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
                .CellToolTip = Janus.Windows.GridEX.CellToolTip.Key
                .GroupByBoxVisible = False
                .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
                .DelayEditionOnClick = False
                .AutoEdit = True
                .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
            End With
        End Sub

        ''' <summary>
        ''' Effettua la pulizia delle risorse utilizzate
        ''' </summary>
        ''' <param name="disposing"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' Designer components are released only when disposing is True. The base Dispose runs
            ' in both cases.
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Richiesto da Progettazione Windows Form
        Private components As System.ComponentModel.IContainer
        ''' <summary>
        ''' WithEvents lets the class's Handles clauses attach to these designer controls.
        ''' </summary>
        Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents TabRegistrazione As TabControlWithAutoFocus
        Friend WithEvents tabGenerale As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents tabNote As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents cboConto As Lanterex.Forms.ContiMultiColumnCombo
        Friend WithEvents cboCausaleContabile As MultiColumnDataBoundCombo
        Friend WithEvents tabIVA As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents IVA As DataGridWithViews
        Friend WithEvents cboCausaleIVA As MultiColumnDataBoundCombo
        Friend WithEvents Label16 As System.Windows.Forms.Label
        Friend WithEvents Label17 As System.Windows.Forms.Label
        Friend WithEvents Label19 As System.Windows.Forms.Label
        Friend WithEvents Label20 As System.Windows.Forms.Label
        Friend WithEvents Label21 As System.Windows.Forms.Label
        Friend WithEvents editTotIndetraibile As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents editTotale As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents editTotImposta As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents editTotImponibile As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents editTotDetraibile As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents cboPartita As MultiColumnDataBoundCombo
    End Class
End Namespace
