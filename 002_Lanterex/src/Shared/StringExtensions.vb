' Written for part 002 from its caller (BancaDataControl: editCC.Text.IsNumericOrAlphabetical): the string rule
' of GenericTools as an extension of String.
Imports System.Runtime.CompilerServices

Public Module StringExtensions

        ''' <summary>True when the text holds only letters (A-Z, a-z) and digits.</summary>
        <Extension()>
        Public Function IsNumericOrAlphabetical(ByVal text As String) As Boolean
            Return Tools.GenericTools.IsNumericOrAlphabetical(text)
        End Function

End Module
