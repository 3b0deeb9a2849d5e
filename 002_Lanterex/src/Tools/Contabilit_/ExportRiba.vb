' Writes a RiBa slip to a fixed-width text file in Windows-1252 encoding: one IB header, seven
' records for each collection (types 14, 20, 30, 40, 50, 51 and 70), then one EF trailer. Each
' record is laid out as 120 characters, a leading blank plus 119 numbered positions, filled from
' the company row, the bank row and the current collection row. Export sets the order of work:
' CreaIB stores the medium name that CreaEF repeats, and the progressive counter and the running
' amount grow row by row before the trailer reads them. Records end with a newline only when
' IsRitornoACapo is set.
Imports System.Text
Imports System.IO
Namespace Tools.Contabilità
Friend Class ExportRiBa
    Private mFile As String
    Private mRiBaDW As DataView
    Private mIsAccorpata As Boolean
    Private mBancaDataRowView As DataRowView
    Private mAzienda As DataRowView
    Private mDataPresentazione As Date
    Private mNumeroDisposizioni As Short
    Private mImporto, mImportoAcc As Decimal
    ''' <summary>
    ''' Number of the collection being written; it is shared by its seven records and also gives the
    ''' record count in the trailer.
    ''' </summary>
    Private mContRiBa As Short
    ''' <summary>
    ''' Set by Export before each row is processed and read by Crea50.
    ''' </summary>
    Private mDescRiBa As String
    ''' <summary>
    ''' Filled by CreaIB and written again by CreaEF, so the header and the trailer carry the same
    ''' name.
    ''' </summary>
    Private mNomeSupp As String
    Private mIsRitornoACapo As Boolean
    Friend Property File() As String
        Get
            Return mFile
        End Get
        Set(ByVal Value As String)
            mFile = Value
        End Set
    End Property
    Friend Property Banca() As DataRowView
        Get
            Return mBancaDataRowView
        End Get
        Set(ByVal Value As DataRowView)
            mBancaDataRowView = Value
        End Set
    End Property
    Friend Property DataPresentazione() As Date
        Get
            Return mDataPresentazione
        End Get
        Set(ByVal Value As Date)
            mDataPresentazione = Value
        End Set
    End Property
    Friend Property NumeroDisposizioni() As Short
        Get
            Return mNumeroDisposizioni
        End Get
        Set(ByVal Value As Short)
            mNumeroDisposizioni = Value
        End Set
    End Property
    Friend Property Azienda() As DataRowView
        Get
            Return mAzienda
        End Get
        Set(ByVal Value As DataRowView)
            mAzienda = Value
        End Set
    End Property
    Friend Property IsAccorpata() As Boolean
        Get
            Return mIsAccorpata
        End Get
        Set(ByVal Value As Boolean)
            mIsAccorpata = Value
        End Set
    End Property
    Friend Property Distinte() As DataView
        Get
            Return mRiBaDW
        End Get
        Set(ByVal Value As DataView)
            mRiBaDW = Value
            ' The view passed in is sorted in place, by due date descending and then by
            ' Intestazione. That order decides how collections are numbered and written, and the
            ' caller's view keeps the new sort.
            mRiBaDW.Sort = "DataScadenza DESC, Intestazione"
        End Set
    End Property
    Friend Property IsRitornoACapo() As Boolean
        Get
            Return mIsRitornoACapo
        End Get
        Set(ByVal Value As Boolean)
            mIsRitornoACapo = Value
        End Set
    End Property
    ''' <summary>
    ''' NumDisp goes into the trailer exactly as given; it is not counted from the rows.
    ''' </summary>
    Public Sub New(ByVal RiBa As DataView, ByVal PathFile As String, ByVal IsAccorpa As Boolean, ByVal BancaDataView As DataRowView, ByVal AziendaDataView As DataRowView, ByVal Data As Date, ByVal NumDisp As Short, ByVal RitornoACapo As Boolean)
        File = PathFile
        Distinte = RiBa
        IsAccorpata = IsAccorpa
        Banca = BancaDataView
        Azienda = AziendaDataView
        DataPresentazione = Data
        NumeroDisposizioni = NumDisp
        IsRitornoACapo = RitornoACapo
    End Sub
    Friend Function Export() As Boolean
        Try
            Dim sw As StreamWriter
            ' False means the file is created or overwritten, never appended to.
            sw = New StreamWriter(File, False, Encoding.GetEncoding(1252))

            Dim ib As String = CreaIB()
            Write(sw, ib)
            For Each d As DataRowView In Distinte
                mContRiBa += 1S
                mDescRiBa = CStr(d("Descrizione"))
                ElaboraDati(d, sw)
                ' The amount is added after the row's records are written, so by the time CreaEF
                ' runs mImporto holds the sum of every row.
                mImporto += d("Importo")
            Next
            Dim ef As String = CreaEF()
            Write(sw, ef)
            sw.Close()
            Return True
        Catch Except As Exception
            MessageBox.Show(Except.Message, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Private Sub ElaboraDati(ByVal r As DataRowView, ByVal sw As StreamWriter)
        Dim st14 As String
        st14 = Crea14(r)
        Write(sw, st14)

        Dim st20 As String
        st20 = Crea20(r)
        Write(sw, st20)

        Dim st30 As String
        st30 = Crea30(r)
        Write(sw, st30)

        Dim st40 As String
        st40 = Crea40(r)
        Write(sw, st40)

        Dim st50 As String
        st50 = Crea50(r)
        Write(sw, st50)

        Dim st51 As String
        st51 = Crea51(r)
        Write(sw, st51)

        Dim st70 As String
        st70 = Crea70(r)
        Write(sw, st70)
    End Sub
    Private Sub Write(ByVal s As StreamWriter, ByVal str As String)
        ' Without IsRitornoACapo the file is one continuous run of fixed-length records with no
        ' separators.
        If IsRitornoACapo Then
            s.WriteLine(str)
        Else
            s.Write(str)
        End If
    End Sub
    Private Function Crea14(ByVal scadenza As DataRowView) As String
        Dim s14 As New StringBuilder(120)
        s14.Append(Space(1))  'Costante
        s14.Append("14")      '00001-00002 Tipo record
        ' Stringa pads the counter with zeros, so the third collection gives 0000003.
        s14.Append(Stringa(mContRiBa, 7))   '00003-00009 Progressivo
        s14.Append(Space(12))    '00010-00021 Libero
        s14.Append(String.Format("{0:ddMMyy}", scadenza("DataScadenza"))) '00022-00027 Data scadenza
        s14.Append("30000")    '00028-00032 Codice Divisa (30000-EURO, 15000-LIRE)
        ' Written in cents: an amount of 1234.5 becomes 0000000123450.
        s14.Append(CreaImporto(CDec(scadenza("Importo")), 13))  '00033-00045 Importo
        s14.Append("-")      '00046-00046 Segno dell'importo
        s14.Append(Stringa(Banca("ABI"), 5))      '00047-00051 ABI banca assuntrice
        s14.Append(Stringa(Banca("CAB"), 5))      '00052-00056 CAB della banca assuntrice
        s14.Append(Stringa(Banca("CC"), 12))      '00057-00068 CC intestato al commrcio
        s14.Append(Stringa(scadenza("Anagrafica.BancaABI"), 5))  '00069-00073 ABI del debitore
        s14.Append(Stringa(scadenza("Anagrafica.BancaCAB"), 5))  '00074-00078 CAB del debitore
        s14.Append(Stringa(scadenza("Anagrafica.BancaCC"), 12))  '00079-00090 CC intestatario a parte debitore
        s14.Append(Stringa(Azienda("SIA"), 5))    '00091-00095 Codice SIA assuntore
        s14.Append("4")     '00096-00096 Indicatore di cointestazione di C/C
        ' The debtor code is the customer id, zero-padded to 16 digits.
        s14.Append(Stringa(scadenza("IdAnagrafica"), 16))      '00097-00112 Codice debitore
        s14.Append(Space(6))     '00113-00118 Libera
        s14.Append("E")    '00119-00119 Area di codice di errore
        Return s14.ToString
    End Function

    Private Function Crea20(ByVal scadenza As DataRowView) As String
        Dim s20 As New StringBuilder(120)
        s20.Append(Space(1))   'Costante
        s20.Append("20")      '00001-00002 Tipo record
        s20.Append(Stringa(mContRiBa, 7))   '00003-00009 Progressivo
        ' Called without further arguments, AggiungiSpazi fits each value to 24 characters,
        ' padding with blanks on the right or cutting the tail.
        s20.Append(AggiungiSpazi(Azienda("RagioneSociale1")).ToUpper)  '00010-00033 Intestazione ricevente
        s20.Append(AggiungiSpazi(Azienda("RagioneSociale2")).ToUpper)  '00034-00057 Intestazione creditore
        s20.Append(AggiungiSpazi(Azienda("SedeLegaleIndirizzo")).ToUpper)  '00058-00081 Indirizzo
        ' Postcode, town and province in parentheses are joined and then fitted to 24; e.g. a
        ' 15-character result gets 9 trailing blanks.
        s20.Append(AggiungiSpazi(Azienda("SedeLegaleCAP") & " " & Azienda("SedeLegaleLocalità") & " (" & Azienda("SedeLegaleProvincia") & ")").ToUpper)  '00082-00105 località
        s20.Append(Space(14))     '00106-00119 Libera
        Return s20.ToString
    End Function

    Private Function Crea30(ByVal scadenza As DataRowView) As String
        Dim s30 As New StringBuilder(120)
        s30.Append(Space(1))   'Costante
        s30.Append("30")      '00001-00002 Tipo record
        s30.Append(Stringa(mContRiBa, 7))   '00003-00009 Progressivo
        s30.Append(AggiungiSpazi(scadenza("Anagrafica.RagioneSociale1"), True, 30).ToUpper)  '00010-00039 Intestazione ricevente
        s30.Append(AggiungiSpazi(scadenza("Anagrafica.RagioneSociale2"), True, 30).ToUpper)  '00040-00069 Intestazione creditore
        ' The debtor's VAT number is used when present, and the fiscal code otherwise, in 16
        ' positions.
        If scadenza("Anagrafica.PartitaIVA") Is DBNull.Value Then
            s30.Append(AggiungiSpazi(scadenza("Anagrafica.CodiceFiscale"), True, 16))
        Else
            s30.Append(AggiungiSpazi(scadenza("Anagrafica.PartitaIVA"), True, 16))  '00070-00085 PIva/CF
        End If
        s30.Append(Space(34))     '00086-00119 Libera
        Return s30.ToString
    End Function
    Private Function Crea40(ByVal scadenza As DataRowView) As String
        Dim s40 As New StringBuilder(120)
        s40.Append(Space(1))   'Costante
        s40.Append("40")      '00001-00002 Tipo record
        s40.Append(Stringa(mContRiBa, 7))   '00003-00009 Progressivo
        s40.Append(AggiungiSpazi(scadenza("Anagrafica.Indirizzo"), True, 30).ToUpper)  '00010-00039 Via
        s40.Append(AggiungiSpazi(scadenza("Anagrafica.CAP"), True, 5))  '00040-00044 CAP
        s40.Append(AggiungiSpazi(scadenza("Anagrafica.Località") & " " & scadenza("Anagrafica.Provincia"), True, 25).ToUpper)  '00045-00069 Località
        s40.Append(AggiungiSpazi(scadenza("Anagrafica.BancaNome"), True, 50).ToUpper)  '00070-00119 Indicazione banca trattario
        Return s40.ToString
    End Function
    Private Function Crea50(ByVal scadenza As DataRowView) As String
        Dim s50 As New StringBuilder(120)
        s50.Append(Space(1))   'Costante
        s50.Append("50")      '00001-00002 Tipo record
        s50.Append(Stringa(mContRiBa, 7))   '00003-00009 Progressivo
        ' The description fills two halves of 40. Up to 40 characters gives one padded half plus
        ' 40 blanks. From 41 to 80 gives the first 40, then the rest padded to 40 (55 characters
        ' give 40 + 15 + 25 blanks). Over 80 keeps characters 0–79 and drops the rest.
        If mDescRiBa.Length > 40 Then   '00010-00089 Causale
            s50.Append(mDescRiBa.Substring(0, 40).ToUpper)
            If mDescRiBa.Length > 80 Then
                s50.Append(mDescRiBa.Substring(40, 40).ToUpper)
            Else
                s50.Append(AggiungiSpazi(Right(mDescRiBa, mDescRiBa.Length - 40), True, 40))
            End If
        Else
            s50.Append(AggiungiSpazi(mDescRiBa.ToUpper, True, 40))
            s50.Append(Space(40))
        End If
        s50.Append(Space(10))     '00090-00099 Libera
        ' Same choice as for the debtor: the company's VAT number if present, otherwise its fiscal
        ' code.
        If Azienda("PartitaIVA") Is DBNull.Value Then
            s50.Append(AggiungiSpazi(Azienda("CodiceFiscale"), True, 16).ToUpper)  '00100-00115 Codice fiscale del ricevente
        Else
            s50.Append(AggiungiSpazi(Azienda("PartitaIVA"), True, 16).ToUpper)  '00100-00115 Codice fiscale del ricevente
        End If
        s50.Append(Space(4))     '00116-00119 Libera
        Return s50.ToString
    End Function

    Private Function Crea51(ByVal scadenza As DataRowView) As String
        Dim s51 As New StringBuilder(120)

        s51.Append(Space(1))   'Costante
        s51.Append("51")      '00001-00002 Tipo record
        s51.Append(Stringa(mContRiBa, 7))   '00003-00009 Progressivo

        Dim NumeroImporto As Double
        ' Days elapsed since the fixed base date, times 100000, plus the system tick count, so the
        ' value differs from call to call; AggiungiSpazi then fits its text to 10 characters.
        NumeroImporto = DateDiff(DateInterval.Day, #1/1/1900#, Now) * 100000 + System.Environment.TickCount

        s51.Append(AggiungiSpazi(NumeroImporto, True, 10))  '00010-00019 NumeroImporto
        s51.Append(AggiungiSpazi(Azienda("RagioneSociale1"), True, 20).ToUpper)  '00020-00039 Ragione sociale del ricevente
        s51.Append(Space(15))   '00040-00054 Libero

        ' The creditor fiscal code positions are left blank.
        s51.Append(Space(10))   '00055-00064 Codice fiscale del creditore
        s51.Append(Space(6))   '00065-00070 Libero
        s51.Append(Space(49))    '00071-00119 Libero
        Return s51.ToString
    End Function

    Private Function Crea70(ByVal scadenza As DataRowView) As String
        Dim s70 As New StringBuilder(120)
        s70.Append(Space(1))   'Costante
        s70.Append("70")      '00001-00002 Tipo record
        s70.Append(Stringa(mContRiBa, 7))   '00003-00009 Progressivo
        s70.Append(Space(90))    '00010-00099 Libera
        s70.Append(Space(1))     '00100-00100 Anomalia + / - restituzione
        s70.Append(Space(1))     '00101-00101 Anomalia + / - insoluto
        s70.Append(Space(1))     '00102-00102 Anomala + / - cambiale in euro
        s70.Append(Space(17))     '00103-00119 Libera
        Return s70.ToString
    End Function
    Private Function CreaEF() As String
        Dim sef As New StringBuilder(120)
        sef.Append(Space(1))   'Costante
        sef.Append("EF")      '00001-00002 Tipo record
        sef.Append(Stringa(Azienda("SIA"), 5))      '00003-00007 Codice SIA assuntore
        sef.Append(Stringa(Banca("ABI"), 5))      '00008-00012 ABI banca assuntrice
        ' Same date and medium name as the IB header, so the trailer pairs with it.
        sef.Append(String.Format("{0:ddMMyy}", DataPresentazione)) '00013-00018 Data presentazione supporto
        sef.Append(mNomeSupp)   '00019-00038 Nome supporto magnetico
        sef.Append(Space(6)) '00039-00044 Libera
        sef.Append(Stringa(NumeroDisposizioni, 7))  '00045-00051 Numero disposizioni
        ' Total of all collections in cents, over 15 digits, taken from the sum built during
        ' Export.
        sef.Append(CreaImporto(mImporto, 15)) '00052-00066 Importo
        ' Stringa pads an empty string completely with zeros, which gives 15 zeros.
        sef.Append(Stringa("", 15))  '00067-00081 Progressivo
        ' Seven records per collection plus the IB and EF records; e.g. 3 collections give 23,
        ' written as 0000023.
        sef.Append(Stringa(7 * mContRiBa + 2, 7))   '00082-00088 Numero record
        sef.Append(Space(24))   '00089-00112 Libera
        sef.Append("E")     '00113-00113 Area di codice di errore (sempre 'E')
        sef.Append(Space(6))   '00114-00119 Libera
        Return sef.ToString
    End Function
    Private Function CreaIB() As String
        Dim sIB As New StringBuilder(120)
        sIB.Append(Space(1))   'Costante
        sIB.Append("IB")      '00001-00002 Tipo record
        sIB.Append(Stringa(Azienda("SIA"), 5))      '00003-00007 Codice SIA assuntore
        sIB.Append(Stringa(Banca("ABI"), 5))      '00008-00012 ABI banca assuntrice
        sIB.Append(String.Format("{0:ddMMyy}", DataPresentazione)) '00013-00018 Data presentazione supporto

        ' The tick count as text, padded with blanks to 20, becomes the medium name; CreaIB has to
        ' run before CreaEF, which reads it back.
        Dim nom As String = System.Environment.TickCount.ToString.Trim
        mNomeSupp = nom & Space(20 - nom.Length)
        sIB.Append(mNomeSupp)  '00019-00038 Nome del supporto magnetico
        sIB.Append(Space(74))  '00039-00112 Libero
        sIB.Append("E")     '00113-00113 Area di codice di errore (sempre 'E')
        sIB.Append(Space(6))   '00114-00119 Libera
        Return sIB.ToString

    End Function
    ''' <summary>
    ''' Fits a numeric-style field to lung characters. DBNull gives all blanks, a shorter value is
    ''' padded on the left with zeros (42 with 7 gives 0000042), and a longer value keeps its first
    ''' lung characters.
    ''' </summary>
    Private Function Stringa(ByVal str As Object, ByVal lung As Short) As String
        If str Is DBNull.Value Then
            Return Space(lung)
        Else
            If str.ToString.Length < lung Then
                Return str.ToString.PadLeft(lung, "0"c)
            ElseIf str.ToString.Length = lung Then
                Return str.ToString
            Else
                Return str.ToString.Substring(0, lung)
            End If
        End If
    End Function
    Private Function CreaImporto(ByVal importo As Decimal, ByVal l As Short) As String
        ' Scales to cents and formats with a custom pattern of l zeros, so the result is
        ' zero-padded to l digits; e.g. 12.34 with 13 gives 0000000001234.
        Return (importo * 100).ToString(New String("0"c, l))
    End Function
    ''' <summary>
    ''' Fits a text field with blanks on the right. The default width is 24; with
    ''' AggiungiSpaziADestra set, the width is lung instead. DBNull gives all blanks, and longer
    ''' text keeps only its leading characters.
    ''' </summary>
    Private Function AggiungiSpazi(ByVal str As Object, Optional ByVal AggiungiSpaziADestra As Boolean = False, Optional ByVal lung As Short = 0) As String
        If Not AggiungiSpaziADestra Then
            If str Is DBNull.Value Then
                Return "".PadLeft(24, " "c)
            Else
                If str.ToString.Length < 24 Then
                    Return str.ToString & Space(24 - str.ToString.Length)
                ElseIf str.ToString.Length = 24 Then
                    Return str.ToString
                Else
                    Return str.ToString.Substring(0, 24)
                End If
            End If
        Else
            If str Is DBNull.Value Then
                Return Space(lung)
            Else
                If str.ToString.Length < lung Then
                    Return str.ToString.PadRight(lung, " "c)
                ElseIf str.ToString.Length = lung Then
                    Return str.ToString
                Else
                    Return str.ToString.Substring(0, lung)
                End If
            End If
        End If
    End Function
End Class
End Namespace
