' Written for part 002 from its callers (the Features, DataControls, DataForms, Tools and part 001's main window):
' the program's shared state (data provider, active user and company, preferences, the status bar that shows
' messages, the cash register) and the shared rules (tax code and VAT number checks, bank coordinates, the next
' open-item number, duplicate codes).
Imports System.Text
Imports Lanterex.Data

Namespace Tools

    Public NotInheritable Class GenericTools

        Private Sub New()
        End Sub

#Region " Shared state "

        Private Shared mDataProvider As DataProvider
        Private Shared mActiveUser As User
        Private Shared mMessageDevice As Janus.Windows.UI.StatusBar.UIStatusBar
        Private Shared mCassePrevidenziali As Global.Lanterex.Tools.FatturaElettronica.CassePrevidenziali

        ''' <summary>Format of an amount in euro with its two decimals.</summary>
        Public Const EuroFormato As String = "0.00"

        ''' <summary>The data provider of the open data path: made at first use on the path the program's start enabled (Connection.DatabasePath).</summary>
        Public Shared Property DataProvider() As DataProvider
            Get
                If mDataProvider Is Nothing AndAlso Connection.DatabasePath IsNot Nothing Then mDataProvider = New DataProvider(Connection.DatabasePath)
                Return mDataProvider
            End Get
            Set(ByVal value As DataProvider)
                mDataProvider = value
            End Set
        End Property

        ''' <summary>The user logged in; Nothing before the login.</summary>
        Public Shared Property ActiveUser() As User
            Get
                Return mActiveUser
            End Get
            Set(ByVal value As User)
                mActiveUser = value
            End Set
        End Property

        ''' <summary>The status bar whose "Info" panel shows the messages of ShowMessage.</summary>
        Public Shared Property MessageDevice() As Janus.Windows.UI.StatusBar.UIStatusBar
            Get
                Return mMessageDevice
            End Get
            Set(ByVal value As Janus.Windows.UI.StatusBar.UIStatusBar)
                mMessageDevice = value
            End Set
        End Property

        ''' <summary>The cash register driver, made at the first ticket and kept for the next ones.</summary>
        Public Shared Property ECRManager() As Lanterex.Print.ECR.ECRManager

        ''' <summary>The program's version, as its main window shows it.</summary>
        Public Shared ReadOnly Property LanterexVersion() As String
            Get
                Return GetType(GenericTools).Assembly.GetName().Version.ToString(3)
            End Get
        End Property

        ''' <summary>The preferences row of the active company, or Nothing while no company is loaded.</summary>
        Public Shared Function Preferenze() As companyDataSet.PreferenzeRow
            If mDataProvider Is Nothing Then Return Nothing
            Dim ds As companyDataSet = mDataProvider.CompanyDataSet
            If ds Is Nothing OrElse ds.Preferenze.Rows.Count = 0 Then Return Nothing
            Return ds.Preferenze(0)
        End Function

        ''' <summary>The active company's own data (its Preferenze row: RagioneSociale1, VenditeCampo1…), or Nothing while no company is loaded.</summary>
        Public Shared ReadOnly Property ActiveCompany() As DataRow
            Get
                Return Preferenze()
            End Get
        End Property

        ''' <summary>The currency marked as default (IsPredefinita), or the first one.</summary>
        Private Shared Function DefaultValuta() As DataRow
            If mDataProvider Is Nothing Then Return Nothing
            Dim valute As DataView = mDataProvider.GetData(DataProvider.DataKeys.Valute)
            If valute Is Nothing OrElse valute.Table.Rows.Count = 0 Then Return Nothing
            Dim rows() As DataRow = valute.Table.Select("IsPredefinita = True")
            If rows.Length > 0 Then Return rows(0)
            Return valute.Table.Rows(0)
        End Function

        Public Shared ReadOnly Property DefaultValutaId() As Integer
            Get
                Dim row As DataRow = DefaultValuta()
                If row Is Nothing Then Return 0
                Return CInt(row("Id"))
            End Get
        End Property

        Public Shared ReadOnly Property DefaultValutaCambio() As Double
            Get
                Dim row As DataRow = DefaultValuta()
                If row Is Nothing OrElse row.IsNull("Cambio") Then Return 1.0
                Return CDbl(row("Cambio"))
            End Get
        End Property

        ''' <summary>The pension funds (casse previdenziali) of the electronic invoice, TC01 to TC22.</summary>
        Public Shared ReadOnly Property CassePrevidenziali() As Global.Lanterex.Tools.FatturaElettronica.CassePrevidenziali
            Get
                If mCassePrevidenziali Is Nothing Then mCassePrevidenziali = New Global.Lanterex.Tools.FatturaElettronica.CassePrevidenziali()
                Return mCassePrevidenziali
            End Get
        End Property

#End Region

#Region " Saving "

        ''' <summary>Writes the changes of the given tables of the active company to its database.</summary>
        Public Shared Sub UpdateCompany(ByVal ParamArray keys() As DataProvider.DataKeys)
            If mDataProvider Is Nothing OrElse keys Is Nothing OrElse keys.Length = 0 Then Exit Sub
            mDataProvider.UpdateCompany(keys)
        End Sub

        ''' <summary>Writes the changes of a table of the active company together with its related tables.</summary>
        Public Shared Sub UpdateCompanyTree(ByVal key As DataProvider.DataKeys)
            If mDataProvider Is Nothing Then Exit Sub
            mDataProvider.UpdateCompany(key, True)
        End Sub

#End Region

#Region " Messages "

        Public Enum MessageType
            InfoMessage = 0
            WarningMessage = 1
            ErrorMessage = 2
            ''' <summary>Shown in a message box only.</summary>
            Win = 3
            Info = InfoMessage
            Information = InfoMessage
            Warning = WarningMessage
            [Error] = ErrorMessage
        End Enum

        ''' <summary>Clears the message of the status bar.</summary>
        Public Shared Sub ShowMessage()
            ShowMessage(String.Empty, MessageType.InfoMessage, False)
        End Sub

        ''' <summary>Shows an exception's message in a box and in the status bar.</summary>
        Public Shared Sub ShowMessage(ByVal ex As Exception)
            If ex Is Nothing Then Exit Sub
            Trace.WriteLine(ex.ToString())
            ShowMessage(ex.Message, MessageType.ErrorMessage, True)
        End Sub

        ''' <summary>
        ''' Shows a message in the status bar; with showBox also in a message box whose icon follows the type.
        ''' </summary>
        Public Shared Sub ShowMessage(ByVal message As String, Optional ByVal type As MessageType = MessageType.InfoMessage, Optional ByVal showBox As Boolean = False)
            If type <> MessageType.Win Then
                SetStatusText(message)
            End If
            If (showBox OrElse type = MessageType.Win) AndAlso Not String.IsNullOrEmpty(message) Then
                Dim icon As MessageBoxIcon
                Select Case type
                    Case MessageType.WarningMessage : icon = MessageBoxIcon.Exclamation
                    Case MessageType.ErrorMessage : icon = MessageBoxIcon.Error
                    Case Else : icon = MessageBoxIcon.Information
                End Select
                MessageBox.Show(message, Application.ProductName, MessageBoxButtons.OK, icon)
            End If
        End Sub

        Private Shared Sub SetStatusText(ByVal message As String)
            If mMessageDevice Is Nothing OrElse mMessageDevice.IsDisposed Then Exit Sub
            Dim panel As Janus.Windows.UI.StatusBar.UIStatusBarPanel = mMessageDevice.Panels("Info")
            If panel Is Nothing Then Exit Sub
            panel.Text = message
            mMessageDevice.Refresh()
        End Sub

#End Region

#Region " Print menus "

        ''' <summary>
        ''' Fills a print command with one sub-command a print of the given kind made for the feature (its key is
        ''' the print's Id), the default print first; with none, a single disabled "np" command.
        ''' </summary>
        Public Shared Sub BuildPrintMenu(ByVal command As Janus.Windows.UI.CommandBars.UICommand, ByVal mode As Lanterex.Print.PrintMode, ByVal feature As Features.Feature)
            command.Commands.Clear()
            Dim rows() As DataRow = New DataRow() {}
            If mDataProvider IsNot Nothing AndAlso feature IsNot Nothing Then
                Dim stampe As DataView = mDataProvider.GetData(DataProvider.DataKeys.Stampe)
                If stampe IsNot Nothing Then
                    rows = stampe.Table.Select(String.Format(Globalization.CultureInfo.InvariantCulture, "Tipo = {0} AND FeatureTag = {1}", CInt(mode), CInt(feature.Tag)), "Predefinita DESC, Nome")
                End If
            End If
            If rows.Length = 0 Then
                Dim none As New Janus.Windows.UI.CommandBars.UICommand("np", "Nessuna stampa disponibile")
                none.Enabled = Janus.Windows.UI.InheritableBoolean.False
                command.Commands.Add(none)
                Exit Sub
            End If
            For Each row As DataRow In rows
                Dim id As String = CInt(row("Id")).ToString(Globalization.CultureInfo.InvariantCulture)
                command.Commands.Add(New Janus.Windows.UI.CommandBars.UICommand(id, CStr(row("Nome"))))
            Next
        End Sub

#End Region

#Region " Rules "

        ''' <summary>
        ''' Checks an Italian VAT number (partita IVA, 11 digits). Strict checks its check digit too; otherwise only
        ''' its form (11 digits, an optional "IT" before) is checked.
        ''' </summary>
        Public Shared Function ControllaPartitaIVA(ByVal partitaIva As String, ByVal strict As Boolean) As Boolean
            If partitaIva Is Nothing Then Return False
            Dim piva As String = partitaIva.Trim().ToUpperInvariant()
            If piva.StartsWith("IT") Then piva = piva.Substring(2)
            If strict Then Return Global.Lanterex.PartitaIva.ControllaPartitaIVA(piva)
            If piva.Length <> 11 Then Return False
            For Each c As Char In piva
                If c < "0"c OrElse c > "9"c Then Return False
            Next
            Return True
        End Function

        ''' <summary>
        ''' Checks a tax code (codice fiscale): a person's 16 characters (strict: with its check letter) or a
        ''' company's 11 digits, which follow the VAT number's rule.
        ''' </summary>
        Public Shared Function ControllaCodiceFiscale(ByVal codiceFiscale As String, ByVal strict As Boolean) As Boolean
            If codiceFiscale Is Nothing Then Return False
            Dim cf As String = codiceFiscale.Trim()
            If cf.Length = 11 AndAlso IsAllDigits(cf) Then Return ControllaPartitaIVA(cf, strict)
            If cf.Length <> 16 Then Return False
            Return Global.Lanterex.PartitaIva.ControllaCodiceFiscale(cf, strict)
        End Function

        Private Shared Function IsAllDigits(ByVal text As String) As Boolean
            For Each c As Char In text
                If c < "0"c OrElse c > "9"c Then Return False
            Next
            Return True
        End Function

        ''' <summary>True when the text holds only letters (A-Z, a-z) and digits.</summary>
        Public Shared Function IsNumericOrAlphabetical(ByVal text As String) As Boolean
            If text Is Nothing Then Return False
            For Each c As Char In text
                If Not ((c >= "0"c AndAlso c <= "9"c) OrElse (c >= "A"c AndAlso c <= "Z"c) OrElse (c >= "a"c AndAlso c <= "z"c)) Then Return False
            Next
            Return True
        End Function

        ''' <summary>
        ''' The number for a new open item (partita) of the given year: one more than the highest number of that
        ''' year in the accounting entries' details of the active company, 1 for the first.
        ''' </summary>
        Public Shared Function GetNextPartita(ByVal anno As Integer) As Integer
            If mDataProvider Is Nothing Then Return 1
            Dim dettagli As DataView = mDataProvider.GetData(DataProvider.DataKeys.RegistrazioniContabiliDettagli)
            If dettagli Is Nothing Then Return 1
            Dim max As Object = dettagli.Table.Compute("MAX(PartitaNumero)", "PartitaAnno = " & anno.ToString(Globalization.CultureInfo.InvariantCulture))
            If max Is Nothing OrElse max Is DBNull.Value Then Return 1
            Return CInt(max) + 1
        End Function

        ''' <summary>
        ''' True when the value the control shows is empty or no other row of the data control's feature holds it
        ''' in the column the control is bound to.
        ''' </summary>
        Public Shared Function ValidateDuplicati(ByVal dataControl As Forms.DataControls.DataControl, ByVal control As Control) As Boolean
            If dataControl Is Nothing OrElse control Is Nothing OrElse control.DataBindings.Count = 0 Then Return True
            Dim value As String = control.Text
            If String.IsNullOrEmpty(value) Then Return True
            Dim binding As Binding = control.DataBindings(0)
            Dim column As String = binding.BindingMemberInfo.BindingField
            Dim current As DataRow = Nothing
            If binding.BindingManagerBase IsNot Nothing AndAlso binding.BindingManagerBase.Position >= 0 Then
                Dim drv As DataRowView = TryCast(binding.BindingManagerBase.Current, DataRowView)
                If drv IsNot Nothing Then current = drv.Row
            End If
            Dim source As DataView = TryCast(dataControl.Feature.DataSource, DataView)
            If source Is Nothing OrElse source.Table Is Nothing OrElse Not source.Table.Columns.Contains(column) Then Return True
            For Each row As DataRow In source.Table.Rows
                If row.RowState = DataRowState.Deleted OrElse row.RowState = DataRowState.Detached Then Continue For
                If row Is current Then Continue For
                If Not row.IsNull(column) AndAlso String.Equals(row(column).ToString(), value, StringComparison.OrdinalIgnoreCase) Then Return False
            Next
            Return True
        End Function

#End Region

        ''' <summary>
        ''' Italian bank coordinates: the CIN of ABI, CAB and account number, and the IBAN.
        ''' </summary>
        Public Class CheckBancari

            Private Shared ReadOnly Dispari() As Integer = {1, 0, 5, 7, 9, 13, 15, 17, 19, 21, 2, 4, 18, 20, 11, 3, 6, 8, 12, 14, 16, 10, 22, 25, 24, 23}

            Public Property ABI() As String
            Public Property CAB() As String
            Public Property ContoCorrente() As String
            Public Property CIN() As String
            ''' <summary>The IBAN's two check digits as entered (CIN europeo).</summary>
            Public Property Paese() As String

            Private Function Bban() As String
                Dim conto As String = If(ContoCorrente, String.Empty).Trim().ToUpperInvariant()
                If conto.Length < 12 Then conto = conto.PadLeft(12, "0"c)
                Return If(ABI, String.Empty).Trim() & If(CAB, String.Empty).Trim() & conto
            End Function

            ''' <summary>The CIN letter of ABI, CAB and account number, or an empty string when they are not valid.</summary>
            Public Function CalcolaCin() As String
                Dim code As String = Bban()
                If code.Length <> 22 OrElse Not IsNumericOrAlphabetical(code) Then Return String.Empty
                Dim somma As Integer = 0
                For i As Integer = 0 To code.Length - 1
                    Dim c As Char = code(i)
                    Dim v As Integer = If(Char.IsDigit(c), AscW(c) - AscW("0"c), AscW(c) - AscW("A"c))
                    If i Mod 2 = 0 Then somma += Dispari(v) Else somma += v
                Next
                Return ChrW(AscW("A"c) + somma Mod 26).ToString()
            End Function

            Public Function VerificaCin(ByVal cin As String) As Boolean
                If String.IsNullOrEmpty(cin) Then Return False
                Dim expected As String = CalcolaCin()
                Return expected.Length = 1 AndAlso String.Equals(expected, cin.Trim(), StringComparison.OrdinalIgnoreCase)
            End Function

            ''' <summary>The Italian IBAN of the coordinates set (IT, check digits, CIN, ABI, CAB, account).</summary>
            Public Function CalcolaIBAN() As String
                Dim cinValue As String = If(CIN, String.Empty).Trim().ToUpperInvariant()
                If cinValue.Length = 0 Then cinValue = CalcolaCin()
                Dim body As String = cinValue & Bban()
                Dim check As Integer = 98 - Mod97(body & "IT00")
                Return "IT" & check.ToString("00", Globalization.CultureInfo.InvariantCulture) & body
            End Function

            ''' <summary>True when the IBAN's check digits are right (ISO 13616, modulo 97).</summary>
            Public Function CheckIBAN(ByVal iban As String) As Boolean
                If iban Is Nothing Then Return False
                Dim code As String = iban.Replace(" ", String.Empty).ToUpperInvariant()
                If code.Length < 15 OrElse code.Length > 34 OrElse Not IsNumericOrAlphabetical(code) Then Return False
                If Not Char.IsLetter(code(0)) OrElse Not Char.IsLetter(code(1)) OrElse Not Char.IsDigit(code(2)) OrElse Not Char.IsDigit(code(3)) Then Return False
                If code.StartsWith("IT") AndAlso code.Length <> 27 Then Return False
                Return Mod97(code.Substring(4) & code.Substring(0, 4)) = 1
            End Function

            Private Shared Function Mod97(ByVal text As String) As Integer
                Dim r As Integer = 0
                For Each c As Char In text
                    Dim v As Integer = If(Char.IsDigit(c), AscW(c) - AscW("0"c), AscW(Char.ToUpperInvariant(c)) - AscW("A"c) + 10)
                    If v >= 10 Then r = (r * 100 + v) Mod 97 Else r = (r * 10 + v) Mod 97
                Next
                Return r
            End Function

        End Class

    End Class

End Namespace
