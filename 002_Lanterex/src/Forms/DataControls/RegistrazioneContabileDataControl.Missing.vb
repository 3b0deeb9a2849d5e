Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

Namespace Forms.DataControls
Partial Public Class RegistrazioneContabileDataControl
    Inherits DataControl

    ''' <summary>
    ''' Saves the entry with its lines and VAT rows. The due dates its lines settle get the entry's date as payment
    ''' date (AggiornaDataPagamento), and those of removed lines lose it. Deleting goes through the base class, which
    ''' saves the entry's whole relation tree.
    ''' </summary>
    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
        If Not deleting Then
            Dim righe As DataView = CType(Dettagli.GridEX.DataSource, DataView)
            Dim scadenze As DataView = GenericTools.DataProvider.GetData(DataKeys.Scadenze)
            scadenze.Sort = "Id"
            AggiornaDataPagamento(New DataView(righe.Table, "", "", DataViewRowState.Deleted), scadenze, DataViewRowState.Deleted)
            AggiornaDataPagamento(righe, scadenze, DataViewRowState.CurrentRows)
            GenericTools.UpdateCompany(DataKeys.RegistrazioniContabili, DataKeys.RegistrazioniContabiliDettagli, DataKeys.CastellettoIVA, DataKeys.Scadenze)
        Else
            MyBase.UpdateChanges(deleting)
        End If
    End Sub

End Class
End Namespace
