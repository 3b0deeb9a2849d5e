' Written for part 002 from its callers (Tools/Contabilità ChiusuraIVA and RegistroIVA): the error of a period whose
' start and end fall in different years.
Namespace Exceptions

    Public Class NotSameYearException
        Inherits ApplicationException

        Public Sub New()
            MyBase.New("Le date del periodo devono appartenere allo stesso anno.")
        End Sub
    End Class

End Namespace

Namespace Enums.Documenti

    ''' <summary>The direction of a warehouse reason (CausaliMagazzino.Tipo): load or unload.</summary>
    Public Enum TipoCausale
        Caricamento = Enums.CausaliMagazzino.Causale.Acquisto
        Scarico = Enums.CausaliMagazzino.Causale.Vendita
    End Enum

End Namespace
