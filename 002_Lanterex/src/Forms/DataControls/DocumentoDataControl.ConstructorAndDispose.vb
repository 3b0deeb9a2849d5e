' Sets up the document editing control: it attaches event handlers, applies licence-driven
' options, builds in-memory price tables and configures both editable grids. The handlers are
' attached after InitializeComponent, once the controls they reference exist. The rows grid and
' the expenses grid share the record-added and records-deleted handlers, but each has its own
' cell-updated and record-validation handlers. Leaving any of the amount, discount, withholding,
' fund or bonus fields calls one common handler, OnLeaveField. Dispose releases the designer
' component container before the base class cleans up.
Imports System.ComponentModel
Imports Lanterex.Forms.Helpers
Imports FEWS = FatturaElettronica.WebService
Imports Lanterex.PDF
Imports Lanterex.Printing.DocumentTemplates
Imports Lanterex.Tools.GenericTools
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Tools
Imports System.Net.Http
Imports Lanterex.Licensing

Namespace Forms.DataControls
    Partial Public Class DocumentoDataControl
        Inherits DataControl

#Region "Sezione Pagamento"
        ''' <summary>
        ''' Declared WithEvents so members elsewhere in the class can handle its events with Handles
        ''' clauses.
        ''' </summary>
        Private WithEvents mBanche As New CheckBancari

#End Region

        Private mAliquote As New ArrayList

#Region "Campi da mantenere per successive letture"
        ''' <summary>
        ''' In VB the bound 3 is the upper index, so this array holds four elements, indices 0 to 3.
        ''' </summary>
        Private mKeyFields(3) As String
#End Region

        Private nonNumberEntered As Boolean = False ' Flag variable

        Public Sub New()

            ' Chiamata richiesta da Progettazione Windows Form.
            InitializeComponent()

            ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
            AddHandler grdRighe.GridEX.InitCustomEdit, AddressOf OnInitCustomEdit
            AddHandler grdRighe.GridEX.EndCustomEdit, AddressOf OnEndCustomEdit
            AddHandler grdRighe.GridEX.CellUpdated, AddressOf OnCellUpdated_Righe
            AddHandler grdRighe.GridEX.InsertRequested, AddressOf OnInsertRequested
            AddHandler grdRighe.GridEX.RecordAdded, AddressOf OnGridRecordAdded
            AddHandler grdRighe.GridEX.RecordsDeleted, AddressOf OnGridRecordsDeleted
            AddHandler grdRighe.GridEX.UpdatingRecord, AddressOf OnUpdatingRecord
            ' Editing an existing row and adding a new one both go through OnUpdatingRecord, so
            ' both paths apply the same per-record handling.
            AddHandler grdRighe.GridEX.AddingRecord, AddressOf OnUpdatingRecord

            AddHandler grdSpese.GridEX.CellUpdated, AddressOf OnCellUpdated_Spese
            ' The expenses grid reuses the rows grid's add and delete handlers, so those handlers
            ' must work for either grid.
            AddHandler grdSpese.GridEX.RecordAdded, AddressOf OnGridRecordAdded
            AddHandler grdSpese.GridEX.RecordsDeleted, AddressOf OnGridRecordsDeleted
            AddHandler grdSpese.GridEX.UpdatingRecord, AddressOf OnUpdatingRecord_Spese
            AddHandler grdSpese.GridEX.AddingRecord, AddressOf OnUpdatingRecord_Spese

            ' This handler is tied to the rows grid's view manager rather than to the grid itself,
            ' so it runs when saved views finish loading.
            AddHandler grdRighe.ViewsManager.ViewsLoaded, AddressOf OnRigheViewLoaded

            'Gestione degli eventi legati al calcolo degli importi dei campi numerici
            AddHandler editScontoIncondizionato.Leave, AddressOf OnLeaveField
            AddHandler editSconto.Leave, AddressOf OnLeaveField
            AddHandler editAbbuono.Leave, AddressOf OnLeaveField

            ' The withholding check box is wired like the numeric fields, so toggling it and
            ' moving away goes through the same handler.
            AddHandler chkRitenuta.Leave, AddressOf OnLeaveField
            AddHandler editRitenuta.Leave, AddressOf OnLeaveField
            AddHandler editRitenutaSuImponibile.Leave, AddressOf OnLeaveField

            AddHandler editCassa.Leave, AddressOf OnLeaveField
            AddHandler cboIVACassa.Leave, AddressOf OnLeaveField
            AddHandler editEnasarco.Leave, AddressOf OnLeaveField
            AddHandler editEnasarcoImporto.Leave, AddressOf OnLeaveField
            AddHandler editCassa.Leave, AddressOf OnLeaveField

            AddHandler editBonusFiscalePercentuale.Leave, AddressOf OnLeaveField

            ' The edit button is shown if any one of the four modules is active; Or evaluates all
            ' four lookups rather than short-circuiting.
            If Lanterex.Licensing.License.Modules(ApplicationModulesList.RegistratoreCassa).Active Or
            Lanterex.Licensing.License.Modules(ApplicationModulesList.PanoramaFatture).Active Or
            Lanterex.Licensing.License.Modules(ApplicationModulesList.TrasmissioneFatture).Active Or
            Lanterex.Licensing.License.Modules(ApplicationModulesList.Magazzino).Active Then
                Me.cboArticolo.ShowEditButton = True
            Else
                Me.cboArticolo.ShowEditButton = False
            End If

            ' The logic here is inverted: the edit button is shown only when the Scadenzario
            ' module is not active.
            If Lanterex.Licensing.License.Modules(ApplicationModulesList.Scadenzario).Active Then
                Me.cboPrestazione.ShowEditButton = False
            Else
                Me.cboPrestazione.ShowEditButton = True
            End If
            ' gestione storico prezzi
            _StoricoPrezzi = New DataTable
            ' The price history rows must be added with these column names and types, for example
            ' Prezzo as Decimal, or DataTable rejects them.
            With _StoricoPrezzi
                .Columns.Add("Data", GetType(Date))
                .Columns.Add("Num", GetType(String))
                .Columns.Add("Prezzo", GetType(Decimal))
                .Columns.Add("PrezzoIvato", GetType(Decimal))
                .Columns.Add("Sconto", GetType(String))
                .Columns.Add("Sconto1", GetType(Decimal))
                .Columns.Add("Sconto2", GetType(Decimal))
                .Columns.Add("Sconto3", GetType(Decimal))
                .Columns.Add("Sconto4", GetType(Decimal))
                .Columns.Add("PrezzoNetto", GetType(Decimal))
            End With

            ' gestione prezzi da listini
            _PrezziDaListino = New DataTable
            ' IdListino holds an integer key per price list row, alongside the list's name and its
            ' gross, discount and net prices.
            With _PrezziDaListino
                .Columns.Add("IdListino", GetType(Integer))
                .Columns.Add("Nome", GetType(String))
                .Columns.Add("Prezzo", GetType(Decimal))
                .Columns.Add("Sconto", GetType(String))
                .Columns.Add("PrezzoNetto", GetType(Decimal))
            End With

            SetListinoMultiColumnCombo()

            With grdRighe.GridEX
                .AutomaticSort = False
                .AllowInsert = True
                ' CellUpdate mode commits each cell as soon as it is edited, which raises
                ' CellUpdated and so drives OnCellUpdated_Righe after every cell change.
                .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
                .CellToolTip = Janus.Windows.GridEX.CellToolTip.AllCells
                .GroupByBoxVisible = False
                ' Together with AllowInsert, this puts a blank new-row line at the bottom, where
                ' InsertRequested and AddingRecord fire.
                .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
                .DelayEditionOnClick = False
                .AutoEdit = True
                ' Enter moves to the next cell, and AutoEdit enters edit mode on arrival, for
                ' continuous keyboard entry across a row.
                .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
            End With

            ' The expenses grid gets the same settings, so both grids commit per cell and add rows
            ' at the bottom.
            With grdSpese.GridEX
                .AutomaticSort = False
                .AllowInsert = True
                .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
                .CellToolTip = Janus.Windows.GridEX.CellToolTip.AllCells
                .GroupByBoxVisible = False
                .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
                .DelayEditionOnClick = False
                .AutoEdit = True
                .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
            End With

        End Sub

        'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' The components container is only disposed on an explicit Dispose call, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class
End Namespace
