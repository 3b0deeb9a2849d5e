Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text

''' <summary>
''' Reads a delimited text file (CSV) into a DataTable that starts with a Boolean Seleziona column.
''' The options follow those of a text-file schema: field delimiter, first row as column names,
''' number, date and currency formats. A column whose every non-empty value reads as a number, a
''' currency amount or (when DateTimeFormat is set) a date gets that type; any other column is text.
''' Without a header row the columns are named F1, F2, ...
''' </summary>
Public Class CSVDataReader
    Inherits DataReader

#Region "Enums"

    ''' <summary>
    ''' Position of the currency symbol in positive amounts ("$1", "1$", "$ 1", "1 $").
    ''' </summary>
    Public Enum CurrencyPosFormats
        CurrencySymbolPrefixWithNoSeparation = 0
        CurrencySymbolSuffixWithNoSeparation = 1
        CurrencySymbolPrefixWithOneCharacterSeparation = 2
        CurrencySymbolSuffixWithOneCharacterSeparation = 3
    End Enum

    ''' <summary>
    ''' Layout of negative amounts, in the order the wizard offers them ("($1)", "–$1", ...).
    ''' </summary>
    Public Enum CurrencyNegFormats
        ParenthesisSymbolValueParentesis = 0
        NegativeSymbolValue = 1
        SymbolNegativeValue = 2
        SymbolValueNegative = 3
        ParenthesisValueSymbolParenthesis = 4
        NegativeValueSymbol = 5
        ValueNegativeSymbol = 6
        ValueSymbolNegative = 7
        NegativeValueSpaceSymbol = 8
        NegativeSymbolSpaceValue = 9
        ValueSpaceSymbolNegative = 10
        SymbolSpaceValueNegative = 11
        SymbolSpaceNegativeValue = 12
        ValueNegativeSpaceSymbol = 13
        ParenthesisSymbolSpaceValueParenthesis = 14
        ParenthesisValueSpaceSymbolParenthesis = 15
    End Enum

#End Region

#Region "Variables"

    Private m_delimiter As String = ","
    Private m_decimalSymbol As String
    Private m_numberDigits As String
    Private m_numberLeadingZeros As String
    Private m_dateTimeFormat As String = String.Empty
    Private m_currencySymbol As String
    Private m_currencyDecimalSymbol As String
    Private m_currencyThousandSymbol As String
    Private m_currencyPosFormat As CurrencyPosFormats
    Private m_currencyNegFormat As CurrencyNegFormats

#End Region

    ''' <summary>
    ''' The number and currency options start from the current regional settings.
    ''' </summary>
    Public Sub New()
        Dim nf As NumberFormatInfo = CultureInfo.CurrentCulture.NumberFormat
        m_decimalSymbol = nf.NumberDecimalSeparator
        m_numberDigits = nf.NumberDecimalDigits.ToString()
        m_numberLeadingZeros = "True"
        m_currencySymbol = nf.CurrencySymbol
        m_currencyDecimalSymbol = nf.CurrencyDecimalSeparator
        m_currencyThousandSymbol = nf.CurrencyGroupSeparator
        m_currencyPosFormat = CType(nf.CurrencyPositivePattern, CurrencyPosFormats)
        m_currencyNegFormat = CType(nf.CurrencyNegativePattern, CurrencyNegFormats)
    End Sub

#Region "Methods"

    Public Overrides Function Read(ByVal Rows As Integer) As DataTable
        Validate()

        Dim records As List(Of List(Of String))
        Try
            records = ParseRecords(ReadAllText(Me.SourceFileName), DelimiterChar())
        Catch ex As Exception
            Throw New DataReader.ImportFailedException(ex)
        End Try

        Dim names As New List(Of String)
        If Me.SkipFirstRow AndAlso records.Count > 0 Then
            names.AddRange(records(0))
            records.RemoveAt(0)
        End If
        If Rows > 0 AndAlso records.Count > Rows Then
            records.RemoveRange(Rows, records.Count - Rows)
        End If

        Dim columnCount As Integer = names.Count
        For Each record As List(Of String) In records
            columnCount = Math.Max(columnCount, record.Count)
        Next

        Dim dt As DataTable = NewSourceTable()
        Dim kinds(columnCount - 1) As Type
        For c As Integer = 0 To columnCount - 1
            kinds(c) = ColumnType(records, c)
            Dim name As String = String.Empty
            If c < names.Count Then name = names(c).Trim()
            If name = String.Empty OrElse dt.Columns.Contains(name) Then name = "F" & (c + 1).ToString()
            dt.Columns.Add(name, kinds(c))
        Next

        For Each record As List(Of String) In records
            Dim row As DataRow = dt.NewRow()
            row(0) = True
            For c As Integer = 0 To columnCount - 1
                Dim text As String = String.Empty
                If c < record.Count Then text = record(c)
                row(c + 1) = ConvertValue(text, kinds(c))
            Next
            dt.Rows.Add(row)
        Next

        Return dt
    End Function

    ''' <summary>
    ''' "{tabulatore}" and "{spazio}" stand for the tab and the space; otherwise the first character.
    ''' </summary>
    Private Function DelimiterChar() As Char
        Select Case Me.Delimiter
            Case "{tabulatore}"
                Return ControlChars.Tab
            Case "{spazio}"
                Return " "c
            Case Else
                If String.IsNullOrEmpty(Me.Delimiter) Then Return ","c
                Return Me.Delimiter(0)
        End Select
    End Function

    ''' <summary>
    ''' Splits the text into records and fields. A field in double quotes may hold the delimiter,
    ''' line breaks and doubled quotes. Blank lines are skipped.
    ''' </summary>
    Private Shared Function ParseRecords(ByVal text As String, ByVal delimiter As Char) As List(Of List(Of String))
        Dim records As New List(Of List(Of String))
        Dim record As New List(Of String)
        Dim field As New StringBuilder
        Dim quoted As Boolean = False
        Dim fieldStarted As Boolean = False
        Dim i As Integer = 0

        While i < text.Length
            Dim ch As Char = text(i)
            If quoted Then
                If ch = """"c Then
                    If i + 1 < text.Length AndAlso text(i + 1) = """"c Then
                        field.Append(""""c)
                        i += 1
                    Else
                        quoted = False
                    End If
                Else
                    field.Append(ch)
                End If
            ElseIf ch = """"c AndAlso field.ToString().Trim() = String.Empty Then
                field.Length = 0
                quoted = True
                fieldStarted = True
            ElseIf ch = delimiter Then
                record.Add(field.ToString())
                field.Length = 0
                fieldStarted = True
            ElseIf ch = ControlChars.Cr OrElse ch = ControlChars.Lf Then
                If ch = ControlChars.Cr AndAlso i + 1 < text.Length AndAlso text(i + 1) = ControlChars.Lf Then i += 1
                If fieldStarted OrElse field.Length > 0 Then
                    record.Add(field.ToString())
                    records.Add(record)
                End If
                record = New List(Of String)
                field.Length = 0
                fieldStarted = False
            Else
                field.Append(ch)
                fieldStarted = True
            End If
            i += 1
        End While
        If fieldStarted OrElse field.Length > 0 Then
            record.Add(field.ToString())
            records.Add(record)
        End If

        Return records
    End Function

    ''' <summary>
    ''' Double when every non-empty value is a number (a leading zero before a digit, as in a postal
    ''' code or a VAT number, keeps the column text), Decimal when they are currency amounts, Date
    ''' when DateTimeFormat is set and they match it; otherwise String.
    ''' </summary>
    Private Function ColumnType(ByVal records As List(Of List(Of String)), ByVal column As Integer) As Type
        Dim candidates As New List(Of Type)(New Type() {GetType(Double), GetType(Decimal), GetType(Date)})
        Dim seen As Boolean = False
        For Each record As List(Of String) In records
            If column >= record.Count Then Continue For
            Dim text As String = record(column).Trim()
            If text = String.Empty Then Continue For
            seen = True
            If candidates.Contains(GetType(Double)) AndAlso Not TryNumber(text, Nothing) Then candidates.Remove(GetType(Double))
            If candidates.Contains(GetType(Decimal)) AndAlso Not TryCurrency(text, Nothing) Then candidates.Remove(GetType(Decimal))
            If candidates.Contains(GetType(Date)) AndAlso Not TryDate(text, Nothing) Then candidates.Remove(GetType(Date))
            If candidates.Count = 0 Then Exit For
        Next
        If Not seen OrElse candidates.Count = 0 Then Return GetType(String)
        Return candidates(0)
    End Function

    Private Function ConvertValue(ByVal text As String, ByVal kind As Type) As Object
        If kind Is GetType(String) Then
            If text = String.Empty Then Return DBNull.Value
            Return text
        End If
        Dim value As Object = Nothing
        text = text.Trim()
        If text = String.Empty Then Return DBNull.Value
        If kind Is GetType(Double) Then
            TryNumber(text, value)
        ElseIf kind Is GetType(Decimal) Then
            TryCurrency(text, value)
        Else
            TryDate(text, value)
        End If
        Return value
    End Function

    Private Function TryNumber(ByVal text As String, ByRef value As Object) As Boolean
        Dim digits As String = text.TrimStart("-"c, "+"c)
        If digits.Length > 1 AndAlso digits(0) = "0"c AndAlso Char.IsDigit(digits(1)) Then Return False
        Dim nf As New NumberFormatInfo()
        nf.NumberDecimalSeparator = If(String.IsNullOrEmpty(Me.DecimalSymbol), ".", Me.DecimalSymbol)
        Dim result As Double
        If Double.TryParse(text, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint Or NumberStyles.AllowExponent, nf, result) Then
            value = result
            Return True
        End If
        Return False
    End Function

    Private Function TryCurrency(ByVal text As String, ByRef value As Object) As Boolean
        If String.IsNullOrEmpty(Me.CurrencySymbol) OrElse Not text.Contains(Me.CurrencySymbol) Then Return False
        Dim nf As New NumberFormatInfo()
        nf.CurrencySymbol = Me.CurrencySymbol
        If Not String.IsNullOrEmpty(Me.CurrencyDecimalSymbol) Then nf.CurrencyDecimalSeparator = Me.CurrencyDecimalSymbol
        If Not String.IsNullOrEmpty(Me.CurrencyThousandSymbol) Then nf.CurrencyGroupSeparator = Me.CurrencyThousandSymbol
        nf.CurrencyPositivePattern = CInt(Me.CurrencyPosFormat)
        nf.CurrencyNegativePattern = CInt(Me.CurrencyNegFormat)
        ' The wizard writes the minus of the negative layouts as an en dash.
        Dim result As Decimal
        If Decimal.TryParse(text.Replace(ChrW(&H2013), "-"c), NumberStyles.Currency, nf, result) Then
            value = result
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' The format may be written as .NET writes it (dd/MM/yyyy HH:mm) or with m for month and n for
    ''' minutes (dd/mm/yyyy hh:nn).
    ''' </summary>
    Private Function TryDate(ByVal text As String, ByRef value As Object) As Boolean
        If String.IsNullOrEmpty(Me.DateTimeFormat) Then Return False
        Dim result As Date
        Dim formats As String() = {Me.DateTimeFormat, Me.DateTimeFormat.Replace("m", "M").Replace("n", "m").Replace("h", "H")}
        If Date.TryParseExact(text, formats, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, result) Then
            value = result
            Return True
        End If
        Return False
    End Function

#End Region

#Region "Properties"

    ''' <summary>
    ''' The field delimiter: a character, "{tabulatore}" or "{spazio}".
    ''' </summary>
    Public Property Delimiter() As String
        Get
            Return m_delimiter
        End Get
        Set(ByVal value As String)
            m_delimiter = value
        End Set
    End Property

    Public Property DecimalSymbol() As String
        Get
            Return m_decimalSymbol
        End Get
        Set(ByVal value As String)
            m_decimalSymbol = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal digits of the numbers as written in the file.
    ''' </summary>
    Public Property NumberDigits() As String
        Get
            Return m_numberDigits
        End Get
        Set(ByVal value As String)
            m_numberDigits = value
        End Set
    End Property

    ''' <summary>
    ''' "True" when values below one are written with a leading zero (0,1), "False" when not (,1).
    ''' Both are read either way.
    ''' </summary>
    Public Property NumberLeadingZeros() As String
        Get
            Return m_numberLeadingZeros
        End Get
        Set(ByVal value As String)
            m_numberLeadingZeros = value
        End Set
    End Property

    Public Property DateTimeFormat() As String
        Get
            Return m_dateTimeFormat
        End Get
        Set(ByVal value As String)
            m_dateTimeFormat = value
        End Set
    End Property

    Public Property CurrencySymbol() As String
        Get
            Return m_currencySymbol
        End Get
        Set(ByVal value As String)
            m_currencySymbol = value
        End Set
    End Property

    Public Property CurrencyDecimalSymbol() As String
        Get
            Return m_currencyDecimalSymbol
        End Get
        Set(ByVal value As String)
            m_currencyDecimalSymbol = value
        End Set
    End Property

    Public Property CurrencyThousandSymbol() As String
        Get
            Return m_currencyThousandSymbol
        End Get
        Set(ByVal value As String)
            m_currencyThousandSymbol = value
        End Set
    End Property

    Public Property CurrencyPosFormat() As CurrencyPosFormats
        Get
            Return m_currencyPosFormat
        End Get
        Set(ByVal value As CurrencyPosFormats)
            m_currencyPosFormat = value
        End Set
    End Property

    Public Property CurrencyNegFormat() As CurrencyNegFormats
        Get
            Return m_currencyNegFormat
        End Get
        Set(ByVal value As CurrencyNegFormats)
            m_currencyNegFormat = value
        End Set
    End Property

#End Region

End Class
