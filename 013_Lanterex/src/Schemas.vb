''' <summary>
''' Defines the default field lists the mapping starts from: one for company records, one for Metel
''' price lists and one for general price lists. Each is filled in its constructor by adding
''' MappingSchema entries built from a display label, a target field name, an integer and a
''' necessity level. Only the Metel list sets that integer to something other than -1 on some
''' entries. Anagrafica marks RagioneSociale1 MandatoryIdentity and PartitaIVA and CodiceFiscale
''' Identity. Listino marks Codice MandatoryIdentity, and Metel marks Codice Mandatory. All three
''' classes are Serializable, which lets them be written to ImportMapping.bin as the mapping
''' collection.
''' </summary>
<Serializable()> Public Class AnagraficaMappingSchema
    Inherits MappingSchemaCollection

    Sub New()
        Me.Add(New MappingSchema("Codice", "Codice", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("RagioneSociale 1", "RagioneSociale1", -1, MappingSchema.FieldNecessity.MandatoryIdentity))
        Me.Add(New MappingSchema("RagioneSociale 2", "RagioneSociale2", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Partita IVA", "PartitaIVA", -1, MappingSchema.FieldNecessity.Identity))
        Me.Add(New MappingSchema("Codice fiscale", "CodiceFiscale", -1, MappingSchema.FieldNecessity.Identity))
        Me.Add(New MappingSchema("Indirizzo", "Indirizzo", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Località", "Località", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Provincia", "Provincia", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("CAP", "Cap", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Telefono 1", "Telefono1", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Telefono 2", "Telefono2", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Fax", "Fax", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Email", "Email", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Sito Web", "http", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Note", "Note", -1, MappingSchema.FieldNecessity.Optional))
    End Sub

End Class

<Serializable()> Public Class ListinoMetelMappingSchema
    Inherits MappingSchemaCollection

    Sub New()
        Me.Add(New MappingSchema("Codice", "Codice", 1, MappingSchema.FieldNecessity.Mandatory))
        Me.Add(New MappingSchema("Nome", "Nome", 3, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Nome breve", "NomeBreve", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Barcode", "Barcode", 2, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Codice fornitore", "CodiceFornitore", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Codice produttore", "CodiceProduttore", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Unità di misura", "UMMovimenti", 13, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Prezzo", "Prezzo", 10, MappingSchema.FieldNecessity.Optional))
    End Sub
End Class

#Region "Listini"

<Serializable()> Public Class ListinoMappingSchema
    Inherits MappingSchemaCollection

    Sub New()
        Me.Add(New MappingSchema("Codice", "Codice", -1, MappingSchema.FieldNecessity.MandatoryIdentity))
        Me.Add(New MappingSchema("Nome", "Nome", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Nome breve", "NomeBreve", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Barcode", "Barcode", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Codice fornitore", "CodiceFornitore", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Codice produttore", "CodiceProduttore", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Unità di misura", "UMMovimenti", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Prezzo", "Prezzo", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Sconto 1", "Sconto1", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Sconto 2", "Sconto2", -1, MappingSchema.FieldNecessity.Optional))
        Me.Add(New MappingSchema("Data inserimento", "DataInserimento", -1, MappingSchema.FieldNecessity.Optional))
    End Sub

End Class

#End Region
