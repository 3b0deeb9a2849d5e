' Turns a decimal amount into the Italian words written on a cheque, in the form "words/cents",
' and connects cheque records to the feature framework. SetImportoLettere splits the amount into
' whole euros and two-digit cents. MilioniMigliaia then breaks the euros into millions, thousands
' and units, Centinaia renders each group, and Centinaia hands the last two digits to DecineUnita.
' All three helpers read the word tables Numeri_N and Numeri_D. Inizializza fills those tables at
' the start of each SetImportoLettere call, so the helpers only yield words after that call has
' run. The rest of the class sets the icon, data key, folder and editor, plus the defaults for new
' rows.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core
Imports Lanterex.Commands
Imports Lanterex.Forms.DataForms
Imports Lanterex.Forms.DataControls


Namespace Features
Friend Class Assegni
    Inherits Feature

#Region "Costanti"
    ''' <summary>
    ''' Tens words indexed by the tens digit, 1 to 9. DecineUnita reads this table only for values
    ''' of 20 and up, so index 0 is never filled and never read.
    ''' </summary>
    Private Numeri_D(9) As String
    ''' <summary>
    ''' Words for 1 to 19, indexed by the number itself. The same table supplies the hundreds digit
    ''' and the units word that follows a tens word. Index 0 stays unfilled.
    ''' </summary>
    Private Numeri_N(19) As String

#End Region

#Region "Funzioni"
    ''' <summary>
    ''' Funzione di impostazione stringa di importo assegni espresso in lettere
    ''' </summary>
    ''' <param name="Valore"></param>
    ''' <returns></returns>
    Friend Function SetImportoLettere(ByVal Valore As Decimal) As String
        Dim stringa_euro As String
        Dim Centesimi_euro As Decimal
        Dim Euro As Int32
        Dim Centesimi As Int32
        Dim Decimali As Int32
        Dim Posizione As Int32

        ' Both word tables are refilled on every call, and the helpers below depend on them being
        ' filled.
        Inizializza()
        ' Int drops the fraction, so 1234.56 gives Euro 1234 and Centesimi 56. A third decimal is
        ' cut rather than rounded: 12.349 gives 34 cents.
        Euro = CInt(Int(Valore))
        Centesimi = CInt(Int((Valore - Int(Valore)) * 100))
        Centesimi_euro = Valore - Int(Valore)
        Posizione = InStr(Trim(Str(Valore)), ".")
        ' A zero euro part is spelled "zero" here because MilioniMigliaia returns an empty string
        ' for 0. For example, 0.05 yields "zero/05".
        If Euro = 0 Then
            stringa_euro = "zero" + "/" + Format$(Centesimi, "00")
        Else
            ' Tracing 1234.56 gives "mille" + "duecento" + "trentaquattro", so the result is
            ' "milleduecentotrentaquattro/56". Words are joined without spaces.
            stringa_euro = MilioniMigliaia(Euro) + "/" + Format$(Centesimi, "00")
        End If

        Return stringa_euro
    End Function

    ''' <summary>
    ''' Funzione di impostazione stringa di importo assegni sotto le 999 unità
    ''' </summary>
    ''' <param name="Valore"></param>
    ''' <returns></returns>
    Private Function Centinaia(ByVal Valore As Int32) As String
        Dim Centin As Int32
        Dim Stringa As String
        Dim Stringa2 As String
        ' Valore / 100 is floating-point division, and Int keeps the hundreds digit, so 234 gives
        ' 2. A hundreds digit of 1 is written "cento" rather than "unocento".
        Centin = CInt(Int(Valore / 100))
        Stringa = ""
        Stringa2 = ""
        If Centin > 0 Then
            If Centin = 1 Then
                Stringa = "cento"
            Else
                Stringa = Numeri_N(Centin) + "cento"
            End If

        End If
        ' The remaining 0 to 99 go to DecineUnita. For 200 that remainder is 0 and adds nothing,
        ' giving "duecento".
        Stringa2 = DecineUnita(Valore - Centin * 100)
        Return Stringa + Stringa2
    End Function

    ''' <summary>
    ''' Funzione di impostazione stringa di importo assegni sotto le 99 unità
    ''' </summary>
    ''' <param name="Valore"></param>
    ''' <returns></returns>
    Private Function DecineUnita(ByVal Valore As Int32) As String
        Dim decina As Int32
        Dim unita As Int32
        Dim Stringa As String
        Dim Stringa2 As String
        Dim Centesimi As Decimal
        decina = CInt(Int(Valore / 10))
        ' The units digit is recovered from the fractional part of Valore / 10. That product can
        ' come out a shade off the whole digit, and CInt rounds rather than truncates, so 34 still
        ' yields 4.
        unita = CInt((Valore / 10 - (Int(Valore / 10))) * 10)
        Stringa = ""
        Stringa2 = ""
        If Valore > 0 Then
            ' Numbers 1 to 19 have their own words. From 20 up, the tens word is followed by the
            ' units word, so 34 becomes "trenta" + "quattro" and 30 is just "trenta". A Valore of
            ' 0 returns an empty string.
            If Valore < 20 Then
                Stringa = Numeri_N(Valore)
            Else
                Stringa = Numeri_D(decina)
                If unita <> 0 Then
                    Stringa2 = Numeri_N(unita)
                End If

            End If
        End If
        Return Stringa + Stringa2
    End Function

    ''' <summary>
    ''' Funzione di inizializzazione delle stringhe
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Inizializza()
        Numeri_N(1) = "uno"
        Numeri_N(2) = "due"
        Numeri_N(3) = "tre"
        Numeri_N(4) = "quattro"
        Numeri_N(5) = "cinque"
        Numeri_N(6) = "sei"
        Numeri_N(7) = "sette"
        Numeri_N(8) = "otto"
        Numeri_N(9) = "nove"
        Numeri_N(10) = "dieci"
        Numeri_N(11) = "undici"
        Numeri_N(12) = "dodici"
        Numeri_N(13) = "tredici"
        Numeri_N(14) = "quattordici"
        Numeri_N(15) = "quindici"
        Numeri_N(16) = "sedici"
        Numeri_N(17) = "diciassette"
        Numeri_N(18) = "diciotto"
        Numeri_N(19) = "diciannove"
        Numeri_D(1) = "dieci"
        Numeri_D(2) = "venti"
        Numeri_D(3) = "trenta"
        Numeri_D(4) = "quaranta"
        Numeri_D(5) = "cinquanta"
        Numeri_D(6) = "sessanta"
        Numeri_D(7) = "settanta"
        Numeri_D(8) = "ottanta"
        Numeri_D(9) = "novanta"
    End Sub

    ''' <summary>
    ''' Funzione di impostazione stringa di importo assegni sotto i 999 milioni
    ''' </summary>
    ''' <param name="Valore"></param>
    ''' <returns></returns>
    Private Function MilioniMigliaia(ByVal Valore As Int32) As String
        Dim Milione As Int32
        Dim Resto As Int32
        Dim Mille As Int32
        Dim Resto2 As Int32
        Dim Unita As Int32
        Dim Stringa_milioni As String
        Dim Stringa_migliaia As String
        Dim Stringa_unita As String
        ' Resto drops the millions and Unita keeps the last three digits. For 1234567, Milione is
        ' 1, Mille is 234 and Unita is 567.
        Resto = Valore Mod 1000000
        Unita = Valore Mod 1000
        Milione = CInt(Int(Valore / 1000000))
        Mille = CInt(Int(Resto / 1000))
        Stringa_milioni = ""
        Stringa_migliaia = ""
        Stringa_unita = ""
        ' Amounts of one billion or more produce only "Errore", with no digits spelled out, so
        ' SetImportoLettere returns "Errore" followed by the cents.
        If Valore < 1000000000 Then
            If Milione = 0 Then
                Stringa_milioni = ""
            ElseIf Milione = 1 Then
                ' One million and one thousand take the special forms "unmilione" and "mille".
                ' Other counts are spelled by Centinaia and suffixed with "milioni" or "mila", so
                ' 2000 becomes "duemila".
                Stringa_milioni = "unmilione"
            Else
                Stringa_milioni = Centinaia(Milione) + "milioni"
            End If
            If Mille = 0 Then
                Stringa_migliaia = ""
            ElseIf Mille = 1 Then
                Stringa_migliaia = "mille"
            Else
                Stringa_migliaia = Centinaia(Mille) + "mila"
            End If
            Stringa_unita = Centinaia(Unita)
        Else
            Stringa_milioni = "Errore"
        End If
        Return Stringa_milioni + Stringa_migliaia + Stringa_unita
    End Function
#End Region

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Assegni
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.Assegni
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Assegni"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_Assegni
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
        Get
            Return ApplicationFolders.Contabilità
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            ' The editor control is built only when the base property has none, and later reads
            ' return the same base value.
            If MyBase.EditControl Is Nothing Then
                DataControl = New AssegnoDataControl()
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        ' The entry form is likewise created once and reused, and the base Edit then does the
        ' editing.
        If DataForm Is Nothing Then DataForm = New AssegnoDataForm
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides Function NewRow() As System.Data.DataRowView
        Dim objRow As DataRowView
        objRow = MyBase.NewRowCreate
        ' New cheque rows start as the predefined-amount type before the base class ends their
        ' edit.
        objRow("TipoAssegno") = Enums.Assegni.Tipo.ImportoPredefinito
        Return MyBase.NewRowEndEdit(objRow)
    End Function

End Class
End Namespace
