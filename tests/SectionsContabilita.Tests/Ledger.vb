Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>
''' The tables an entry rests on, as a company keeps them before its first entry: a VAT rate, the sales and
''' purchase VAT registers, a few accounts of the chart and a client and a supplier with their ledger accounts.
''' </summary>
Public Class Ledger
    Public IdIva22, IdRegVendite, IdRegAcquisti, IdCliente, IdFornitore, IdCausale As Integer

    Public Sub New()
        Dim dp = GenericTools.DataProvider
        IdIva22 = Add(DataKeys.CausaliIVA, "Codice", "22", "Nome", "IVA 22%", "Aliquota", 0.22, "Indeducibilità", 0.0)
        IdRegVendite = Add(DataKeys.RegistriIva, "Codice", "V", "Nome", "Vendite", "Tipo", 1, "IsIntracomunitaria", False)
        IdRegAcquisti = Add(DataKeys.RegistriIva, "Codice", "A", "Nome", "Acquisti", "Tipo", 3, "IsIntracomunitaria", False)
        IdCausale = Add(DataKeys.CausaliContabili, "Codice", "FV", "Nome", "Fattura di vendita")
        Conto("   12", "Crediti verso clienti", 1, 2)
        Conto("   15", "Erario c/IVA acquisti", 1)
        Conto("   25", "Erario c/IVA vendite", 2)
        Conto("   27", "Debiti verso fornitori", 2, 3)
        Conto("   50", "Acquisto merci", 3)
        Conto("   40", "Ricavi vendite", 4)
        IdCliente = Add(DataKeys.Anagrafiche, "Codice", "C1", "RagioneSociale1", "Rossi Srl", "IsCliente", True, "IsFornitore", False, "IsAttivo", True)
        Add(DataKeys.SchedeClienti, "IdAnagrafica", IdCliente, "Conto", "   12    1")
        IdFornitore = Add(DataKeys.Anagrafiche, "Codice", "F1", "RagioneSociale1", "Bianchi Spa", "IsCliente", False, "IsFornitore", True, "IsAttivo", True)
        Add(DataKeys.SchedeFornitori, "IdAnagrafica", IdFornitore, "Conto", "   27    1")
    End Sub

    ''' <summary>An account of the chart: tipo 1 an ordinary account, 2 and 3 the masters of the clients' and suppliers' ledgers.</summary>
    Private Sub Conto(code As String, name As String, sezione As Integer, Optional tipo As Integer = 1)
        Add(DataKeys.Conti, "Conto", code, "Nome", name, "Sezione", sezione, "TipoConto", tipo)
    End Sub

    Friend Shared Function Add(key As DataKeys, ParamArray values() As Object) As Integer
        Dim dv = GenericTools.DataProvider.GetData(key)
        Dim r = dv.AddNew()
        For i = 0 To values.Length - 1 Step 2
            r(CStr(values(i))) = values(i + 1)
        Next
        r.EndEdit()
        GenericTools.DataProvider.UpdateCompany({key})
        Return CInt(r("Id"))
    End Function
End Class
