' A lookup combo of account codes whose rows and columns depend on the kind of feature assigned:
' Conti, Clienti or Fornitori. The constructor fixes the base combo's behaviour once.
' ShowPartitari has to be set before Feature, because the Feature setter is its only reader. That
' setter fetches a view from GenericTools.DataProvider, filters it, and binds it with Conto as the
' value and ContoEsteso as the shown text. It then rebuilds the drop-down columns and sorts them
' by ContoEsteso. Any other feature type raises an ApplicationException.
Namespace Forms
Friend Class ContiMultiColumnCombo
    Inherits MultiColumnDataBoundCombo

    ''' <summary>
    ''' Compared by reference in Feature, so reassigning the same object leaves the data and columns
    ''' as they are.
    ''' </summary>
    Private mFeature As Lanterex.Features.Feature
    ''' <summary>
    ''' Mostriamo anche i partitari?
    ''' </summary>
    Private mShowPartitari As Boolean = False

    Public Sub New()
        MyBase.New()
        ' Applies to every instance: the base combo gets the DenyItem not-in-list action, no
        ' database updates and no edit button.
        Me.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.ShouldUpdateDataBase = False
        Me.ShowEditButton = False
    End Sub

    ''' <summary>
    ''' Read only when Feature is assigned, so set it first; a later change takes effect only when a
    ''' different Feature object is assigned.
    ''' </summary>
    Public Property ShowPartitari() As Boolean
        Get
            Return mShowPartitari
        End Get
        Set(ByVal Value As Boolean)
            mShowPartitari = Value
        End Set
    End Property

    Public Property Feature() As Lanterex.Features.Feature
        Get
            Return mFeature
        End Get
        Set(ByVal Value As Lanterex.Features.Feature)
            If mFeature Is Value Then Exit Property
            mFeature = Value

            ' Each branch binds its filtered view before rebuilding the columns, so
            ' RetrieveStructure reads the new source.
            If TypeOf mFeature Is Lanterex.Features.Conti Then
                ' Notare la var Column è Local, cioè dichiarata in ogni caso separato,
                ' altimenti VB mi propone comportamenti inaspettati
                Dim Data As Lanterex.Data.DataProvider.ADataView = Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Conti)
                If mShowPartitari = False Then
                    ' Without partitari, rows whose TipoConto is a clients' or suppliers' partitario are
                    ' dropped. The enum values are cast to Short so the filter compares numbers.
                    Data.RowFilter = String.Format("TipoConto <> {0} AND TipoConto <> {1}", CType(Enums.PianoDeiConti.TipoConto.PartitarioClienti, Short), CType(Enums.PianoDeiConti.TipoConto.PartitarioFornitori, Short))
                End If
                ' Conto becomes the returned value and ContoEsteso the shown text, both set after
                ' the view is bound.
                DataSource = Data
                Me.ValueMember = "Conto"
                Me.DisplayMember = "ContoEsteso"
                With DropDownList
                    ' Turned off so the explicit widths, 150 and 250, are kept instead of being
                    ' stretched to fill the grid.
                    .ColumnAutoResize = False

                    ' The retrieved structure is cleared and replaced by the explicit columns
                    ' below.
                    .RetrieveStructure()
                    .GridEX.HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center

                    ' Definizione delle colonne
                    .Columns.Clear()
                    Dim Column As Janus.Windows.GridEX.GridEXColumn
                    Column = New Janus.Windows.GridEX.GridEXColumn()
                    Column.Key = "ContoEsteso"
                    Column.Caption = "Conto"
                    Column.DataMember = "ContoEsteso"
                    Column.Width = 150
                    .Columns.Add(Column)
                    ' AutoSize is called after Add, once the column belongs to the grid, so it can
                    ' refit the 150 width to the codes.
                    Column.AutoSize()

                    Column = New Janus.Windows.GridEX.GridEXColumn()
                    Column.Key = "Nome"
                    Column.Caption = "Nome"
                    Column.DataMember = "Nome"
                    Column.Width = 250
                    .Columns.Add(Column)

                    Column = New Janus.Windows.GridEX.GridEXColumn()
                    Column.Key = "TipoConto"
                    Column.Caption = "Tipo"
                    Column.DataMember = "TipoConto"
                    ' TipoConto stays in the grid but hidden, alongside the row filter above that
                    ' reads it.
                    Column.Visible = False
                    .Columns.Add(Column)

                    .SortKeys.Clear()
                    ' The sort column is fetched back by key from the rebuilt collection, so the
                    ' rows sort by ContoEsteso.
                    .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("ContoEsteso")))
                End With
            ElseIf TypeOf mFeature Is Lanterex.Features.Clienti Then
                Dim Data As Lanterex.Data.DataProvider.ADataView = Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.SchedeClienti)
                ' Client rows without an account code are hidden, so every listed row has a Conto
                ' to return; a row whose conto is null or '' does not appear.
                Data.RowFilter = "conto is not null AND conto <> ''"
                DataSource = Data
                Me.ValueMember = "Conto"
                Me.DisplayMember = "ContoEsteso"
                With DropDownList
                    .ColumnAutoResize = False

                    .RetrieveStructure()
                    .GridEX.HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center

                    ' Definizione delle colonne
                    .Columns.Clear()

                    Dim Column As Janus.Windows.GridEX.GridEXColumn
                    Column = New Janus.Windows.GridEX.GridEXColumn()
                    Column.Key = "ContoEsteso"
                    Column.Caption = "Conto"
                    Column.DataMember = "ContoEsteso"
                    Column.Width = 150
                    .Columns.Add(Column)
                    ' Same call order as in the Conti branch: AutoSize after the column is added.
                    Column.AutoSize()

                    Column = New Janus.Windows.GridEX.GridEXColumn()
                    Column.Key = "RagioneSociale"
                    Column.Caption = "Ragione sociale"
                    Column.DataMember = "RagioneSociale"
                    Column.Width = 250
                    .Columns.Add(Column)

                    .SortKeys.Clear()
                    .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("ContoEsteso")))
                End With
            ElseIf TypeOf mFeature Is Lanterex.Features.Fornitori Then
                Dim Data As Lanterex.Data.DataProvider.ADataView = Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.SchedeFornitori)
                ' The same non-empty conto filter as for clients, applied to supplier rows.
                Data.RowFilter = "conto is not null AND conto <> ''"
                DataSource = Data
                Me.ValueMember = "Conto"
                Me.DisplayMember = "ContoEsteso"
                With DropDownList
                    .ColumnAutoResize = False

                    .RetrieveStructure()
                    .GridEX.HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center

                    ' Definizione delle colonne
                    .Columns.Clear()

                    Dim Column As Janus.Windows.GridEX.GridEXColumn
                    Column = New Janus.Windows.GridEX.GridEXColumn()
                    Column.Key = "ContoEsteso"
                    Column.Caption = "Conto"
                    Column.DataMember = "ContoEsteso"
                    Column.Width = 150
                    .Columns.Add(Column)
                    Column.AutoSize()

                    Column = New Janus.Windows.GridEX.GridEXColumn()
                    Column.Key = "RagioneSociale"
                    Column.Caption = "Ragione sociale"
                    Column.DataMember = "RagioneSociale"
                    Column.Width = 250
                    .Columns.Add(Column)

                    .SortKeys.Clear()
                    .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("ContoEsteso")))
                End With

            Else
                ' Any other feature type is rejected here. mFeature already holds it, so assigning
                ' the same object again stops at the reference check instead of throwing.
                Throw New ApplicationException("ContiMultiColumnCombo|Features: Type of feature is wrong")
            End If
        End Set
    End Property
End Class
End Namespace
