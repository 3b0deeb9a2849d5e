Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>What the sections of this family read from the company: its own data, a customer with his bank, a RiBa payment method, the bank that takes the RiBa.</summary>
Public Module Dati

    Public Function Aggiungi(key As DataKeys, ParamArray valori() As Object) As DataRowView
        Dim row = GenericTools.DataProvider.GetData(key).AddNew()
        For i = 0 To valori.Length - 1 Step 2
            row(CStr(valori(i))) = valori(i + 1)
        Next
        row.EndEdit()
        Return row
    End Function

    ''' <summary>The company's data, a customer, a RiBa payment method and a bank, saved; returns the customer.</summary>
    Public Function Anagrafiche() As DataRowView
        Dim dp = GenericTools.DataProvider
        Dim p = dp.CompanyDataSet.Preferenze(0)
        p.RagioneSociale1 = "Studio Tecnico Verdi Srl"
        p.IsPersonaGiuridica = True
        p.PartitaIVA = "01234567897"
        p.CodiceFiscale = "01234567897"
        p.SedeLegaleIndirizzo = "Via Roma 10"
        p.SedeLegaleCAP = "40100"
        p.SedeLegaleLocalità = "Bologna"
        p.SedeLegaleProvincia = "BO"
        p.SIA = "A1B2C"
        Dim cliente = Aggiungi(DataKeys.Anagrafiche, "RagioneSociale1", "Costruzioni Bianchi Spa", "IsPersonaGiuridica", True,
                               "IsCliente", True, "IsAttivo", True, "PartitaIVA", "09876543217", "CodiceFiscale", "09876543217",
                               "Indirizzo", "Via Emilia 5", "CAP", "41121", "Località", "Modena", "Provincia", "MO",
                               "BancaABI", "03069", "BancaCAB", "12345", "BancaCC", "000000012345", "BancaNome", "Banca del Cliente")
        dp.UpdateCompany(New DataKeys() {DataKeys.Preferenze, DataKeys.Anagrafiche})
        Return cliente
    End Function
End Module
