''' <summary>
''' Validates Italian tax identifiers: an 11-digit VAT number by its final check digit, and a
''' 16-character personal tax code by its pattern and, in strict mode, by its closing check letter.
''' </summary>
Public Class PartitaIva

    'Minimo: 11 caratteri per la partita iva italiana senza alcun prefisso

    Private Shared ListaPari() As Integer = {0, 2, 4, 6, 8, 1, 3, 5, 7, 9}

    Public Shared Function ControllaPartitaIVA(ByVal sz_Codice As String) As Boolean

        Dim Cifre As Integer
        Dim Somma As Integer
        Dim SommaTemp As Integer
        Dim Temp As Double

        If sz_Codice.Length <> 11 Then
            Return False
        End If

        'Controlla che sia un numero

        If Not Double.TryParse(sz_Codice, Globalization.NumberStyles.None, Globalization.NumberFormatInfo.InvariantInfo, Temp) Then
            ' NumberStyles.None admits only digits, so signs, spaces or separators fail here.
            Return False
        End If

        'Controlla che sia maggiore di 0

        If Temp < 0 Then
            Return False
        End If

        'Controlla il numero in base all'algoritmo

        Somma = 0

        For I = 0 To 9 Step 2

            Cifre = Integer.Parse(sz_Codice.Chars(I))
            ' Odd positions add the digit unchanged.
            Somma += Cifre

            Cifre = Integer.Parse(sz_Codice.Chars(I + 1))
            ' Even positions add the digit sum of the doubled digit: for 7, Floor(7/5)=1 plus 14
            ' Mod 10=4 gives 5, as 1+4.
            Somma += Math.Floor(Cifre / 5) + ((Cifre << 1) Mod 10)

        Next

        ' The check digit lifts the total to a multiple of 10; a total of 40 gives 10, folded to
        ' 0.
        SommaTemp = 10 - (Somma Mod 10)

        If SommaTemp = 10 Then
            SommaTemp = 0
        End If

        Cifre = Integer.Parse(sz_Codice.Chars(10))

        Return SommaTemp = Cifre

    End Function

    Public Shared Function ControllaCodiceFiscale(ByVal cfins As String, Optional ByVal p_strict As Boolean = True) As Boolean

        ' Regex match
        Dim sCf As String = cfins.ToUpper
        Dim RegEx As String = "^[A-Z]{6}\d{2}[A-Z]\d{2}[A-Z]\d{3}[A-Z]"
        Dim rx As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(sCf, RegEx)

        If rx.Success = False Then
            Return False

        ElseIf p_strict = False Then
            Return True

        End If

        Dim m_strNum As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim m_strSet1 As String = "ABCDEFGHIJABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim m_strSet2 As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim m_strSetEvenOdd As String = "BAKPLCQDREVOSFTGUHMINJWZYX"

        Dim n As Integer = 0

        ' Even 1-based positions score 0-9 for a digit, through the A-J run of m_strSet1, or 0-25
        ' for a letter.
        For i As Integer = 1 To 13 Step 2

            n += m_strSet2.IndexOf(m_strSet1.Chars(m_strNum.IndexOf(sCf.Chars(i))))

        Next i

        For j As Integer = 0 To 14 Step 2

            n += m_strSetEvenOdd.IndexOf(m_strSet1.Chars(m_strNum.IndexOf(sCf.Chars(j))))

        Next j

        ' The 16th character must be the letter whose alphabet index is the total mod 26, e.g. 27
        ' requires B.
        Return (n Mod 26 = Asc(sCf.Chars(15)) - 65)

    End Function

End Class
