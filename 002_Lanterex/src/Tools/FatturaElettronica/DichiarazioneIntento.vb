Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>
''' Reading the date of a customer's declaration of intent (dichiarazione d'intento) from its text,
''' as the customer card shows it and the e-invoice export sends it (AltriDatiGestionali INTENTO).
''' </summary>
Public Module DichiarazioneIntento

    ''' <summary>
    ''' True when the text is a date or holds one (day, month, year separated by /, - or .), for
    ''' example "n. 24123456789-000001 del 15/01/2024"; the last date in the text is returned.
    ''' </summary>
    Public Function TryParseDichiarazioneIntentoAsDate(text As String, ByRef data As Date) As Boolean
        If String.IsNullOrWhiteSpace(text) Then Return False
        Dim matches = Regex.Matches(text, "(?<![0-9])([0-9]{1,2})[/.\-]([0-9]{1,2})[/.\-]([0-9]{4}|[0-9]{2})(?![0-9])")
        For i As Integer = matches.Count - 1 To 0 Step -1
            Dim m = matches(i)
            Dim anno As Integer = Integer.Parse(m.Groups(3).Value, CultureInfo.InvariantCulture)
            If m.Groups(3).Value.Length = 2 Then anno += 2000
            Dim mese As Integer = Integer.Parse(m.Groups(2).Value, CultureInfo.InvariantCulture)
            Dim giorno As Integer = Integer.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture)
            If mese >= 1 AndAlso mese <= 12 AndAlso giorno >= 1 AndAlso giorno <= Date.DaysInMonth(anno, mese) Then
                data = New Date(anno, mese, giorno)
                Return True
            End If
        Next
        Return False
    End Function

End Module
