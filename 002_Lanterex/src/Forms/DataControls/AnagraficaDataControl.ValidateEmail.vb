' Written for part 002 from its caller (AnagraficaDataControl's checks of the e-mail and PEC addresses).
Namespace Forms.DataControls

    Partial Public Class AnagraficaDataControl

        ''' <summary>True when the text is one e-mail address: a local part, "@", and a domain with a dot.</summary>
        Private Shared Function ValidateEmail(ByVal address As String) As Boolean
            If String.IsNullOrEmpty(address) Then Return False
            Return System.Text.RegularExpressions.Regex.IsMatch(address.Trim(), "^[^@\s;,]+@[^@\s;,]+\.[^@\s;,.]+$")
        End Function

    End Class

End Namespace
