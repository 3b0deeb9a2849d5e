' Builds a fixed, read-only list of statistic types, each pairing a display name and category with
' a row filter string over TipoDocumento, Stato and IsPagato, all tied to the same
' RigheStatistiche data key. The constructor appends entries in a fixed order grouped by category:
' sales, purchases, customer orders, supplier orders, agent commissions and area-manager
' commissions. An index into the default Item property therefore always maps to the same entry.
' Filters are built by concatenating enum values into expression text, and the deferred-invoice
' parts come from the Features helpers.
Option Strict On
Namespace Statistiche
Friend Class Tipologie
    Inherits System.Collections.ReadOnlyCollectionBase
    ''' <summary>
    ''' Plain holder with public fields, set through the constructor; the shown code creates every
    ''' instance in the collection constructor and never changes them afterwards.
    ''' </summary>
    Friend Class Tipologia
        Public Nome, Categoria, RowFilter As String
        Public DataKey As Data.DataProvider.DataKeys
        Public Sub New(ByVal nome As String, ByVal categoria As String, ByVal rowFilter As String, ByVal dataKey As Data.DataProvider.DataKeys)
            Me.Nome = nome
            Me.Categoria = categoria
            Me.RowFilter = rowFilter
            Me.DataKey = dataKey
        End Sub
    End Class

    Public Sub New()
        ' Both variables are reused: categoria changes only at each group header, and filter is
        ' overwritten for each entry, so every Tipologia receives the string current when it is
        ' added.
        Dim filter, categoria As String
        categoria = "Vendita"
        ' Every entry shares this single data key; only name, category and filter differ between
        ' entries.
        Dim dataKey As Data.DataProvider.DataKeys = Global.Lanterex.Data.DataProvider.DataKeys.RigheStatistiche
        ' Concatenating an enum with & inserts its numeric value, giving text of the form
        ' "TipoDocumento = n OR TipoDocumento = m".
        filter = "TipoDocumento = " & TipoDocumento.Fattura
        filter = filter & " OR TipoDocumento = " & TipoDocumento.FatturaImmediata
        ' The deferred-invoice condition comes from FattDifClienti as an object converted to text
        ' and is joined by OR, so it has to stand as a complete expression on its own.
        filter = filter & " OR " & Features.FattDifClienti.GetFatturaDifferitaFilter(False).ToString
        filter = filter & " OR TipoDocumento = " & TipoDocumento.Professionisti
        filter = filter & " OR TipoDocumento = " & TipoDocumento.NotaDiCredito
        filter = filter & " OR TipoDocumento = " & TipoDocumento.NotaDiDebito
        filter = filter & " OR TipoDocumento = " & TipoDocumento.ricevutaFiscale
        ' The overall sales entry ORs all seven sales document kinds; each entry below selects
        ' just one of them.
        Me.InnerList.Add(New Tipologia("Vendite: tutto il fatturato", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.Fattura
        Me.InnerList.Add(New Tipologia("Vendite: fatture accompagnatorie", categoria, filter, dataKey))

        filter = Features.FattDifClienti.GetFatturaDifferitaFilter(False).ToString
        Me.InnerList.Add(New Tipologia("Vendite: fatture differite", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.Professionisti
        Me.InnerList.Add(New Tipologia("Vendite: fatture professionisti", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.NotaDiCredito
        Me.InnerList.Add(New Tipologia("Vendite: fatture note di credito", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.NotaDiDebito
        Me.InnerList.Add(New Tipologia("Vendite: fatture note di debito", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.ricevutaFiscale
        Me.InnerList.Add(New Tipologia("Vendite: fatture ricevute fiscali", categoria, filter, dataKey))


        categoria = "Acquisto"
        ' The purchases total mirrors the sales one, using five purchase kinds and the supplier
        ' deferred-invoice filter.
        filter = "TipoDocumento = " & TipoDocumento.FatturaAcquisto
        filter = filter & " OR " & Features.FattDiffFornitori.GetFatturaDifferitaFornitoriFilter(False).ToString
        filter = filter & " OR TipoDocumento = " & TipoDocumento.FatturaProfessionistaAcquisto
        filter = filter & " OR TipoDocumento = " & TipoDocumento.NotaDiCreditoAcquisto
        filter = filter & " OR TipoDocumento = " & TipoDocumento.NotaDiDebitoAcquisto
        Me.InnerList.Add(New Tipologia("Acqusiti: tutto il fatturato", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.FatturaAcquisto
        Me.InnerList.Add(New Tipologia("Acquisti: fatture accompagnatorie", categoria, filter, dataKey))

        filter = Features.FattDiffFornitori.GetFatturaDifferitaFornitoriFilter(False).ToString
        Me.InnerList.Add(New Tipologia("Acquisti: fatture differite", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.FatturaProfessionistaAcquisto
        Me.InnerList.Add(New Tipologia("Acquisti: fatture professionisti", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.NotaDiCreditoAcquisto
        Me.InnerList.Add(New Tipologia("Acquisti: fatture note di credito", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.NotaDiDebitoAcquisto
        Me.InnerList.Add(New Tipologia("Acquisti: fatture note di debito", categoria, filter, dataKey))

        categoria = "Ordini clienti"
        ' Stato values are cast with CInt so the text carries the number; "tutti" keeps every
        ' customer order except cancelled ones.
        filter = "TipoDocumento = " & TipoDocumento.OrdineCliente & " AND Stato <> " & CInt(Data.Stati.OrdineCliente.Annullato)
        Me.InnerList.Add(New Tipologia("Ordini clienti: tutti", categoria, filter, dataKey))

        ' Evasi counts both fulfilled and closed states; the parentheses keep the OR inside the
        ' state check, since AND binds tighter than OR.
        filter = "TipoDocumento = " & TipoDocumento.OrdineCliente & " AND (Stato = " & CInt(Data.Stati.OrdineCliente.Evaso) & " OR Stato = " & CInt(Data.Stati.OrdineCliente.Chiuso) & ")"
        Me.InnerList.Add(New Tipologia("Ordini clienti: evasi", categoria, filter, dataKey))

        ' Non evasi excludes only the Evaso and Annullato states, so any other state, Chiuso
        ' included, matches.
        filter = "TipoDocumento = " & TipoDocumento.OrdineCliente & " AND Stato <> " & CInt(Data.Stati.OrdineCliente.Evaso) & " AND Stato <> " & CInt(Data.Stati.OrdineCliente.Annullato)
        Me.InnerList.Add(New Tipologia("Ordini clienti: non evasi", categoria, filter, dataKey))

        categoria = "Ordini fornitori"
        ' Supplier orders use the same state values and filter shapes as customer orders; only the
        ' document type differs.
        filter = "TipoDocumento = " & TipoDocumento.OrdineFornitore & " AND Stato <> " & CInt(Data.Stati.OrdineCliente.Annullato)
        Me.InnerList.Add(New Tipologia("Ordini fornitori: tutti", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.OrdineFornitore & " AND (Stato = " & CInt(Data.Stati.OrdineCliente.Evaso) & " OR Stato = " & CInt(Data.Stati.OrdineCliente.Chiuso) & ")"
        Me.InnerList.Add(New Tipologia("Ordini fornitori: evasi", categoria, filter, dataKey))

        filter = "TipoDocumento = " & TipoDocumento.OrdineFornitore & " AND Stato <> " & CInt(Data.Stati.OrdineCliente.Evaso) & " AND Stato <> " & CInt(Data.Stati.OrdineCliente.Annullato)
        Me.InnerList.Add(New Tipologia("Ordini fornitori: non evasi", categoria, filter, dataKey))

        categoria = "Provvigioni Agenti"
        ' The commission base on invoiced amounts reuses the sales document kinds, except
        ' FatturaImmediata.
        filter = "TipoDocumento = " & TipoDocumento.Fattura _
            & " OR " & Features.FattDifClienti.GetFatturaDifferitaFilter(False).ToString _
            & " OR TipoDocumento = " & TipoDocumento.Professionisti _
            & " OR TipoDocumento = " & TipoDocumento.NotaDiCredito _
            & " OR TipoDocumento = " & TipoDocumento.NotaDiDebito _
            & " OR TipoDocumento = " & TipoDocumento.ricevutaFiscale
        Me.InnerList.Add(New Tipologia("Provvigioni agenti: fatturato", categoria, filter, dataKey))

        ' The parentheses wrap the whole OR chain. Without them, "... OR TipoDocumento =
        ' ricevutaFiscale AND IsPagato = True" would apply the IsPagato check only to the last
        ' document type, because AND is evaluated before OR.
        filter = "(TipoDocumento = " & TipoDocumento.Fattura _
            & " OR " & Features.FattDifClienti.GetFatturaDifferitaFilter(False).ToString _
            & " OR TipoDocumento = " & TipoDocumento.Professionisti _
            & " OR TipoDocumento = " & TipoDocumento.NotaDiCredito _
            & " OR TipoDocumento = " & TipoDocumento.NotaDiDebito _
            & " OR TipoDocumento = " & TipoDocumento.ricevutaFiscale _
            & ") AND IsPagato = True"
        Me.InnerList.Add(New Tipologia("Provvigioni agenti: incassato", categoria, filter, dataKey))

        categoria = "Provvigioni Capi Area"
        ' The area-manager entries repeat the agent filters text for text; only name and category
        ' differ.
        filter = "TipoDocumento = " & TipoDocumento.Fattura _
            & " OR " & Features.FattDifClienti.GetFatturaDifferitaFilter(False).ToString _
            & " OR TipoDocumento = " & TipoDocumento.Professionisti _
            & " OR TipoDocumento = " & TipoDocumento.NotaDiCredito _
            & " OR TipoDocumento = " & TipoDocumento.NotaDiDebito _
            & " OR TipoDocumento = " & TipoDocumento.ricevutaFiscale
        Me.InnerList.Add(New Tipologia("Provvigioni capi area: fatturato", categoria, filter, dataKey))
        filter = "(TipoDocumento = " & TipoDocumento.Fattura _
            & " OR " & Features.FattDifClienti.GetFatturaDifferitaFilter(False).ToString _
            & " OR TipoDocumento = " & TipoDocumento.Professionisti _
            & " OR TipoDocumento = " & TipoDocumento.NotaDiCredito _
            & " OR TipoDocumento = " & TipoDocumento.NotaDiDebito _
            & " OR TipoDocumento = " & TipoDocumento.ricevutaFiscale _
            & ") AND IsPagato = True"
        Me.InnerList.Add(New Tipologia("Provvigioni capi area: incassato", categoria, filter, dataKey))
    End Sub

    ''' <summary>
    ''' Default property, so callers can write tipologie(i). An index outside 0 to Count-1 throws
    ''' from the inner list, and the cast cannot fail because the constructor adds only Tipologia
    ''' objects.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As Tipologia
        Get
            Return CType(InnerList(index), Tipologia)
        End Get
    End Property
End Class
End Namespace
