Imports System.Collections.Generic
Imports System.IO

''' <summary>
''' Reads a METEL price list, a fixed-width text file, into a DataTable that starts with a Boolean
''' Seleziona column. A header record beginning with "LISTINO METEL" is skipped. Each product record
''' gives, by position: brand (1-3), product code (4-19), EAN (20-32), description (33-75), box,
''' multiple, minimum and maximum order quantities (76-96), lead time (97), reseller price (98-108),
''' public price (109-119), price multiplier (120-125), currency (126-128), unit of measure
''' (129-131), composite flag, state, date of last change, discount and statistical families.
''' The table's columns keep the positions the price-list import reads: 1 code, 2 barcode,
''' 3 description, 9 public price, 10 reseller price, 11 MoltiplicatorePrezzo, 13 unit of measure.
''' Prices are kept as written, in hundredths of the currency unit for the multiplier's quantity.
''' </summary>
Public Class MetelDataReader
    Inherits DataReader

    Private Const HeaderMark As String = "LISTINO METEL"
    ''' <summary>
    ''' A product record must reach the unit of measure; the fields after it may be missing.
    ''' </summary>
    Private Const MinimumLength As Integer = 131

    ''' <summary>
    ''' Column name, 1-based start, width and type of each field, in the order of the table.
    ''' </summary>
    Private Shared ReadOnly Fields As Object()() = {
        New Object() {"Codice", 4, 16, GetType(String)},
        New Object() {"Barcode", 20, 13, GetType(String)},
        New Object() {"Descrizione", 33, 43, GetType(String)},
        New Object() {"QuantitaCartone", 76, 5, GetType(Integer)},
        New Object() {"QuantitaMultipla", 81, 5, GetType(Integer)},
        New Object() {"QuantitaMinima", 86, 5, GetType(Integer)},
        New Object() {"QuantitaMassima", 91, 6, GetType(Integer)},
        New Object() {"LeadTime", 97, 1, GetType(String)},
        New Object() {"PrezzoPubblico", 109, 11, GetType(Double)},
        New Object() {"PrezzoRivenditore", 98, 11, GetType(Double)},
        New Object() {"MoltiplicatorePrezzo", 120, 6, GetType(Integer)},
        New Object() {"CodiceValuta", 126, 3, GetType(String)},
        New Object() {"UnitaMisura", 129, 3, GetType(String)},
        New Object() {"ProdottoComposto", 132, 1, GetType(String)},
        New Object() {"StatoProdotto", 133, 1, GetType(String)},
        New Object() {"DataUltimaVariazione", 134, 8, GetType(String)},
        New Object() {"FamigliaSconto", 142, 18, GetType(String)},
        New Object() {"FamigliaStatistica", 160, 18, GetType(String)},
        New Object() {"SiglaMarchio", 1, 3, GetType(String)}}

    ''' <summary>
    ''' A line that is too short, or whose prices, multiplier or quantities are not digits, stops the
    ''' read with ImportFailedException naming the line.
    ''' </summary>
    Public Overrides Function Read(ByVal Rows As Integer) As DataTable
        Validate()

        Dim dt As DataTable = NewSourceTable()
        For Each f As Object() In Fields
            dt.Columns.Add(CStr(f(0)), CType(f(3), Type))
        Next

        Dim lines As String() = ReadAllText(Me.SourceFileName).Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ControlChars.Lf)
        Dim lineNumber As Integer = 0
        For Each line As String In lines
            lineNumber += 1
            If line.Trim() = String.Empty OrElse line.StartsWith(HeaderMark, StringComparison.OrdinalIgnoreCase) Then Continue For
            If Rows > 0 AndAlso dt.Rows.Count >= Rows Then Exit For

            If line.Length < MinimumLength Then
                Throw Malformed(lineNumber, "record più corto di " & MinimumLength.ToString() & " caratteri")
            End If

            Dim row As DataRow = dt.NewRow()
            row(0) = True
            For c As Integer = 0 To Fields.Length - 1
                Dim f As Object() = Fields(c)
                Dim start As Integer = CInt(f(1)) - 1
                Dim text As String = String.Empty
                If start < line.Length Then text = line.Substring(start, Math.Min(CInt(f(2)), line.Length - start)).Trim()
                Dim kind As Type = CType(f(3), Type)
                If text = String.Empty Then
                    row(c + 1) = DBNull.Value
                ElseIf kind Is GetType(String) Then
                    row(c + 1) = text
                Else
                    Dim number As Long
                    If Not Long.TryParse(text, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, number) Then
                        Throw Malformed(lineNumber, "campo " & CStr(f(0)) & " non numerico ('" & text & "')")
                    End If
                    row(c + 1) = Convert.ChangeType(number, kind)
                End If
            Next
            If row("Codice") Is DBNull.Value Then Throw Malformed(lineNumber, "codice prodotto mancante")
            dt.Rows.Add(row)
        Next

        Return dt
    End Function

    Private Shared Function Malformed(ByVal lineNumber As Integer, ByVal reason As String) As Exception
        Return New DataReader.ImportFailedException(New InvalidDataException(String.Format(My.Resources.MetelLineMalformed, lineNumber, reason)))
    End Function

End Class
