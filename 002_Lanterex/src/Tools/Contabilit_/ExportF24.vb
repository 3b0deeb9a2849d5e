' Builds a fixed-width text file of 120-character records from one F24 header row and six
' DataViews of detail rows. Export drives the whole run: it writes an F4 opening record and the 10
' and 20 records taken from the header row. Then, for each of six sections, it writes one numbered
' line per row, plus a summary line built from the header row's totals when the section has rows.
' Two 50 records and an EF trailer close the file. Each Crea function assembles one record from
' literals and padded fields through Stringa and CreaImporto. The header sets mNomeSupp and Export
' counts lines in mNumeroRecord, and the trailer reads both, so CreaF4 must run first and CreaEF
' last.
Imports Lanterex.Data
Imports System.Text

Namespace Tools.Contabilità

    Friend Class ExportF24

        Private mPathFile As String
        ''' <summary>
        ''' Header row that supplies the subject's data, the payment date and bank codes, and every
        ''' section total and balance written in the summary and closing records.
        ''' </summary>
        Private mF24 As DataRowView
        Private mErario As DataView
        Private mINAIL As DataView
        Private mINPS As DataView
        Private mICI As DataView
        Private mALTRI As DataView
        Private mRegioni As DataView
        ''' <summary>
        ''' Twenty-character value created in CreaF4 and repeated unchanged in CreaEF, so the
        ''' opening and trailer records carry the same text.
        ''' </summary>
        Private mNomeSupp As String
        ''' <summary>
        ''' Running count of lines written, kept by Export; CreaEF writes it plus one so that the
        ''' trailer also counts itself.
        ''' </summary>
        Private mNumeroRecord As Short

        ''' <summary>
        ''' Arguments are matched by position: the INAIL view comes before INPS, and Regioni before
        ''' ICI, which differs from the order Export writes the sections. The views are stored as
        ''' given and are read only when Export runs.
        ''' </summary>
        Public Sub New(ByVal cF24 As DataRowView, ByVal cErario As DataView, ByVal cInail As DataView, _
                       ByVal cInps As DataView, ByVal cAltri As DataView, ByVal cRegioni As DataView, _
                       ByVal cIci As DataView, ByVal cPathFile As String)

            Me.F24 = cF24
            Me.Erario = cErario
            Me.INPS = cInps
            Me.INAIL = cInail
            Me.Altri = cAltri
            Me.ICI = cIci
            Me.Regioni = cRegioni
            Me.PathFile = cPathFile

        End Sub

        ''' <summary>
        ''' These private properties simply wrap the fields above; the constructor is their only
        ''' caller that sets them.
        ''' </summary>
        Private Property PathFile() As String
            Get
                Return Me.mPathFile
            End Get
            Set(ByVal mvalue As String)
                Me.mPathFile = mvalue
            End Set
        End Property

        Private Property F24() As DataRowView
            Get
                Return Me.mF24
            End Get
            Set(ByVal mvalue As DataRowView)
                Me.mF24 = mvalue
            End Set
        End Property

        Private Property Erario() As DataView
            Get
                Return Me.mErario
            End Get
            Set(ByVal mvalue As DataView)
                Me.mErario = mvalue
            End Set
        End Property

        Private Property INAIL() As DataView
            Get
                Return Me.mINAIL
            End Get
            Set(ByVal mvalue As DataView)
                Me.mINAIL = mvalue
            End Set
        End Property

        Private Property INPS() As DataView
            Get
                Return Me.mINPS
            End Get
            Set(ByVal mvalue As DataView)
                Me.mINPS = mvalue
            End Set
        End Property

        Private Property ICI() As DataView
            Get
                Return Me.mICI
            End Get
            Set(ByVal mvalue As DataView)
                Me.mICI = mvalue
            End Set
        End Property

        Private Property Altri() As DataView
            Get
                Return Me.mALTRI
            End Get
            Set(ByVal mvalue As DataView)
                Me.mALTRI = mvalue
            End Set
        End Property

        Private Property Regioni() As DataView
            Get
                Return Me.mRegioni
            End Get
            Set(ByVal mvalue As DataView)
                Me.mRegioni = mvalue
            End Set
        End Property

        Friend Sub Export()

            ' Overwrites any existing file and writes text in the Western ANSI code page (1252), without a byte order mark.
            Dim strm As New System.IO.StreamWriter(Me.PathFile, False, System.Text.Encoding.GetEncoding(1252))
            ' The opening record must be written first because CreaF4 sets mNomeSupp, which CreaEF
            ' reads at the end.
            strm.WriteLine(CreaF4())
            strm.WriteLine(Crea10())
            strm.WriteLine(Crea20())
            ' Three lines are on file at this point (F4, 10, 20); every later WriteLine except the
            ' trailer adds one.
            mNumeroRecord = 3

            ' i numbers the detail lines of a section starting from 1 and is reset before each
            ' section; the Crea40xx functions write it after a leading zero, so 3 becomes "03".
            Dim i As Integer = 1
            For Each r As DataRowView In Erario

                strm.WriteLine(Crea4001(r, i))
                i += 1
                mNumeroRecord += 1
            Next

            ' i is still 1 when the view had no rows, so a section without detail lines gets no
            ' summary line either.
            If i > 1 Then
                strm.WriteLine(Crea4002)
                mNumeroRecord += 1
            End If

            i = 1
            For Each r As DataRowView In INPS

                strm.WriteLine(Crea4003(r, i))
                i += 1
                mNumeroRecord += 1
            Next

            If i > 1 Then
                strm.WriteLine(Crea4004)
                mNumeroRecord += 1
            End If

            i = 1
            ' Regioni lines are written before ICI lines here, although the constructor receives
            ' ICI after Regioni.
            For Each r As DataRowView In Regioni

                strm.WriteLine(Crea4005(r, i))
                i += 1
                mNumeroRecord += 1
            Next

            If i > 1 Then
                strm.WriteLine(Crea4006)
                mNumeroRecord += 1
            End If

            i = 1
            For Each r As DataRowView In ICI

                strm.WriteLine(Crea4007(r, i))
                i += 1
                mNumeroRecord += 1
            Next

            If i > 1 Then
                strm.WriteLine(Crea4008)
                mNumeroRecord += 1
            End If

            i = 1
            For Each r As DataRowView In INAIL

                strm.WriteLine(Crea4009(r, i))
                i += 1
                mNumeroRecord += 1
            Next

            If i > 1 Then
                strm.WriteLine(Crea4010)
                mNumeroRecord += 1
            End If

            i = 1
            For Each r As DataRowView In Altri

                strm.WriteLine(Crea4011(r, i))
                i += 1
                mNumeroRecord += 1
            Next

            If i > 1 Then
                ' The summary takes its ente code from the first Altri row; this is reached only
                ' when i > 1, so Item(0) exists.
                strm.WriteLine(Crea4012(Altri.Item(0)))
                mNumeroRecord += 1
            End If

            i = 1
            strm.WriteLine(Crea5001)
            mNumeroRecord += 1
            ' Example: two Erario rows and no others give 3 + 2 + 1 summary + 2 here = 8 counted
            ' lines, so the trailer writes 9, the total number of lines in the file.
            strm.WriteLine(Crea5002)
            mNumeroRecord += 1
            ' The trailer must come last, because it reports mNumeroRecord and needs the mNomeSupp
            ' value set by CreaF4.
            strm.WriteLine(CreaEF())

            strm.Close()
        End Sub

        ''' <summary>
        ''' Opening record; its field widths add up to 120, matching the builder's capacity, as they
        ''' do in every record below.
        ''' </summary>
        Private Function CreaF4() As String

            Dim a As New StringBuilder(120)

            ' Every record begins with one blank character followed by a two-character record
            ' type.
            a.Append(Space(1))
            a.Append("F4")
            a.Append(Stringa(GenericTools.Preferenze.SIA, 5))
            a.Append(Stringa(F24.Item("ABIVersamento"), 5))
            ' The header and trailer write the payment date as ddMMyy, while records 20 and 50 01
            ' use yyyyMMdd.
            a.Append(String.Format("{0:ddMMyy}", F24.Item("DataVersamento")))
            ' TickCount gives a run-dependent number, padded with spaces on the right to 20
            ' characters so that the field width stays fixed.
            Dim d As String = Environment.TickCount.ToString.Trim
            mNomeSupp = d & Space(20 - d.Length)
            a.Append(mNomeSupp)
            a.Append(Space(65))
            a.Append("2")
            a.Append("$")
            a.Append(Stringa(GenericTools.Preferenze.SIA, 5))
            a.Append(Space(2))
            a.Append("E")
            a.Append(Space(6))

            Return a.ToString

        End Function

        ''' <summary>
        ''' Trailer record: it repeats the opening record's first fields, then adds the grand total
        ''' and the line count.
        ''' </summary>
        Private Function CreaEF() As String

            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("EF")
            a.Append(Stringa(GenericTools.Preferenze.SIA, 5))
            a.Append(Stringa(F24.Item("ABIVersamento"), 5))
            a.Append(String.Format("{0:ddMMyy}", F24.Item("DataVersamento")))
            a.Append(mNomeSupp)
            a.Append(Space(6))
            a.Append(Stringa("1", 7))
            a.Append(CreaImporto(F24.Item("totalegenerale"), 15))
            a.Append(Stringa("", 15))
            ' mNumeroRecord + 1 includes this trailer line, zero-padded to seven digits by
            ' Stringa.
            a.Append(Stringa(mNumeroRecord + 1, 7))
            a.Append(Space(24))
            a.Append("E")
            a.Append(Space(6))

            Return a.ToString

        End Function

        ''' <summary>
        ''' Record 10 writes the subject's tax code, name and birthplace from the header row.
        ''' </summary>
        Private Function Crea10() As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("10")
            a.Append("0000001")
            ' An 11-character code is followed by 5 spaces to fill 16; any other length goes
            ' through Stringa, which pads it on the left with zeros or cuts it to 16.
            If F24.Item("CodiceFiscale").ToString.Length = 11 Then
                a.Append(F24.Item("CodiceFiscale") & Space(5))
            Else
                a.Append(Stringa(F24.Item("CodiceFiscale"), 16))
            End If
            ' The name is split over two fields of 24 and 20 characters. Example: a 30-character
            ' name writes its first 24 characters, then the remaining 6 padded with spaces to 20.
            ' Anything past 44 characters is cut, and the name is not upper-cased.
            If F24.Item("RagioneSociale").ToString.Length <= 24 Then
                a.Append(F24.Item("RagioneSociale").ToString.PadRight(24))
                a.Append(Space(20))
            Else
                a.Append(F24.Item("RagioneSociale").ToString.Substring(0, 24))
                a.Append(Stringa(F24.Item("RagioneSociale").ToString.Substring(24, F24.Item("RagioneSociale").ToString.Length - 24).PadRight(20), 20))
            End If
            a.Append(Space(1))
            ' With IsString set, Stringa pads with spaces and upper-cases shorter text instead of
            ' zero-padding it.
            a.Append(Stringa(F24.Item("ComuneNascita"), 25, True))
            a.Append(Stringa(F24.Item("ProvinciaNascita"), 2, True))
            a.Append(Space(8))
            a.Append(Stringa("1", 7))
            a.Append(Space(7))

            Crea10 = a.ToString

        End Function

        ''' <summary>
        ''' Record 20 writes the domicile address, the payment date in eight-digit form and a
        ''' one-character flag.
        ''' </summary>
        Private Function Crea20() As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("20")
            a.Append("0000001")
            a.Append(Stringa(F24.Item("ComuneDomicilio"), 25, True))
            a.Append(Stringa(F24.Item("ProvinciaDomicilio"), 2, True))
            a.Append(Stringa(F24.Item("IndirizzoDomicilio"), 35, True))
            a.Append(String.Format("{0:yyyyMMdd}", F24.Item("DataVersamento")))
            ' The flag is written as "1" or "0"; the comparison with True works on the untyped
            ' column value.
            If F24.Item("IsAnnoImpostaNonSolare") = True Then
                a.Append("1")
            Else
                a.Append("0")
            End If
            a.Append(Space(39))

            Crea20 = a.ToString

        End Function

        ''' <summary>
        ''' Detail line for one Erario row; sub-type 01 follows the 40 record type and the constant
        ''' 0000001.
        ''' </summary>
        Private Function Crea4001(ByVal r As DataRowView, ByVal idx As Integer) As String

            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("01")
            a.Append("0" & idx)
            a.Append(Stringa(r.Item("CodiceTributo").ToString, 4, True))
            ' A missing instalment or reference year is written as four spaces rather than passed
            ' to Stringa.
            If r.Item("Rateazione") Is DBNull.Value Then
                a.Append(Space(4))
            Else
                a.Append(Stringa(r.Item("Rateazione").ToString, 4, True))
            End If
            If r.Item("AnnoDiRiferimento") Is DBNull.Value Then
                a.Append(Space(4))
            Else
                a.Append(Stringa(r.Item("AnnoDiRiferimento").ToString, 4, True))
            End If
            a.Append(CreaImporto(r.Item("ImportoDebito"), 15))
            a.Append(CreaImporto(r.Item("ImportoCredito"), 15))
            ' The office and act codes come from the header row, so every Erario line repeats the
            ' same values.
            a.Append(Stringa(F24.Item("CodiceUfficio"), 3, True))
            a.Append(Stringa(F24.Item("CodiceAtto"), 11))
            a.Append(Space(50))

            Crea4001 = a.ToString
        End Function


        ''' <summary>
        ''' Erario summary: debit and credit totals, then the balance as a sign letter and an
        ''' unsigned amount.
        ''' </summary>
        Private Function Crea4002() As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("02")
            a.Append(CreaImporto(F24.Item("TotaleDebitoErario"), 15))
            a.Append(CreaImporto(F24.Item("TotaleCreditoErario"), 15))
            ' A positive balance writes "P" and the amount. Zero or a negative balance writes "N"
            ' and the value times -1, so a balance of -150.25 writes N and 000000000015025. The
            ' negation keeps CreaImporto's output at 15 characters.
            If F24.Item("SaldoErario") > 0 Then
                a.Append("P")
                a.Append(CreaImporto(F24.Item("SaldoErario"), 15))
            Else
                a.Append("N")
                a.Append(CreaImporto(F24.Item("SaldoErario") * -1, 15))
            End If
            a.Append(Space(62))

            Crea4002 = a.ToString
        End Function

        ''' <summary>
        ''' Detail line for one INPS row: office, contribution code, registration number and a
        ''' period given as month and year.
        ''' </summary>
        Private Function Crea4003(ByVal r As DataRowView, ByVal idx As Integer) As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("03")
            a.Append("0" & idx)
            a.Append(Stringa(r.Item("CodiceSedeINPS").ToString, 4))
            a.Append(Stringa(r.Item("CausaleContributoINPS").ToString, 4, True))
            a.Append(Stringa(r.Item("MatricolaINPS").ToString, 17, True))
            ' PeriodoDa is written as MMyyyy, for example March 2023 becomes 032023.
            a.Append(String.Format("{0:MMyyyy}", r.Item("PeriodoDa")))
            ' A missing end of period is written as six zeros so the field keeps its width.
            If r.Item("periodoa") Is DBNull.Value Then
                a.Append("000000")
            Else
                a.Append(String.Format("{0:MMyyyy}", r.Item("PeriodoA")))
            End If
            a.Append(CreaImporto(r.Item("ImportoDebito"), 15))
            a.Append(CreaImporto(r.Item("ImportoCredito"), 15))
            a.Append(Space(39))

            Crea4003 = a.ToString
        End Function

        ''' <summary>
        ''' INPS summary; it has the same layout as the Erario summary, with sub-type 04 and the
        ''' INPS totals and balance.
        ''' </summary>
        Private Function Crea4004() As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("04")
            a.Append(CreaImporto(F24.Item("TotaleDebitoINPS"), 15))
            a.Append(CreaImporto(F24.Item("TotaleCreditoINPS"), 15))
            If F24.Item("SaldoINPS") > 0 Then
                a.Append("P")
                a.Append(CreaImporto(F24.Item("SaldoINPS"), 15))
            Else
                a.Append("N")
                a.Append(CreaImporto(F24.Item("SaldoINPS") * -1, 15))
            End If
            a.Append(Space(62))

            Crea4004 = a.ToString
        End Function

        ''' <summary>
        ''' Detail line for one Regioni row; the two-character region code comes before the line
        ''' number in this record.
        ''' </summary>
        Private Function Crea4005(ByVal r As DataRowView, ByVal idx As Integer) As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("05")
            a.Append(Stringa(r.Item("CodiceRegioneEnte").ToString, 2))
            a.Append("0" & idx)
            ' The tax code is zero-padded here, not space-padded and upper-cased as in the Erario
            ' and ICI lines.
            a.Append(Stringa(r.Item("CodiceTributo").ToString, 4))
            If r.Item("Rateazione") Is DBNull.Value Then
                a.Append(Space(4))
            Else
                a.Append(Stringa(r.Item("Rateazione").ToString, 4, True))
            End If
            If r.Item("AnnoDiRiferimento") Is DBNull.Value Then
                a.Append(Space(4))
            Else
                a.Append(Stringa(r.Item("AnnoDiRiferimento").ToString, 4, True))
            End If
            a.Append(CreaImporto(r.Item("ImportoDebito"), 15))
            a.Append(CreaImporto(r.Item("ImportoCredito"), 15))
            a.Append(Space(62))

            Crea4005 = a.ToString
        End Function

        ''' <summary>
        ''' Regioni summary; the two blank characters take the place of the region code, so the
        ''' totals start two positions later than in the Erario summary.
        ''' </summary>
        Private Function Crea4006() As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("06")
            a.Append(Space(2))
            a.Append(CreaImporto(F24.Item("TotaleDebitoRegioni"), 15))
            a.Append(CreaImporto(F24.Item("TotaleCreditoRegioni"), 15))
            If F24.Item("SaldoRegioni") > 0 Then
                a.Append("P")
                a.Append(CreaImporto(F24.Item("SaldoRegioni"), 15))
            Else
                a.Append("N")
                a.Append(CreaImporto(F24.Item("SaldoRegioni") * -1, 15))
            End If
            a.Append(Space(60))

            Crea4006 = a.ToString
        End Function

        ''' <summary>
        ''' Detail line for one ICI row: a four-character ente code, tax data, amounts, four yes/no
        ''' flags and a property count.
        ''' </summary>
        Private Function Crea4007(ByVal r As DataRowView, ByVal idx As Integer) As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("07")
            a.Append(Stringa(r.Item("CodiceRegioneEnte").ToString, 4, True))
            a.Append("0" & idx)
            a.Append(Stringa(r.Item("CodiceTributo").ToString, 4, True))
            If r.Item("Rateazione") Is DBNull.Value Then
                a.Append(Space(4))
            Else
                a.Append(Stringa(r.Item("Rateazione").ToString, 4, True))
            End If
            If r.Item("AnnoDiRiferimento") Is DBNull.Value Then
                a.Append(Space(4))
            Else
                a.Append(Stringa(r.Item("AnnoDiRiferimento").ToString, 4, True))
            End If
            a.Append(CreaImporto(r.Item("ImportoDebito"), 15))
            a.Append(CreaImporto(r.Item("ImportoCredito"), 15))
            ' Each of the four flags is written as "1" or "0", so together they take four
            ' characters.
            If CBool(r.Item("IsRavvedimentoICI")) = True Then
                a.Append("1")
            Else
                a.Append("0")
            End If
            If CBool(r.Item("IsVariazioneImmobileICI")) = True Then
                a.Append("1")
            Else
                a.Append("0")
            End If
            If CBool(r.Item("IsAccontoICI")) = True Then
                a.Append("1")
            Else
                a.Append("0")
            End If
            If CBool(r.Item("IsSaldoICI")) = True Then
                a.Append("1")
            Else
                a.Append("0")
            End If
            ' The property count is zero-padded to three digits; for example 2 becomes 002.
            a.Append(Stringa(r.Item("NumeroImmobiliICI").ToString, 3))
            ' The deduction comes from the header row rather than from the ICI row, so each ICI
            ' line repeats it; a missing value is written as zero.
            a.Append(CreaImporto(If(F24.Item("DetrazionePrimaCasaICI") Is DBNull.Value, 0, F24.Item("DetrazionePrimaCasaICI")), 15))
            a.Append(Space(38))

            Crea4007 = a.ToString
        End Function

        ''' <summary>
        ''' ICI summary; four blanks stand where the ente code is written in the detail lines, then
        ''' come the Enti totals and balance.
        ''' </summary>
        Private Function Crea4008() As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("08")
            a.Append(Space(4))
            a.Append(CreaImporto(F24.Item("TotaleDebitoEnti"), 15))
            a.Append(CreaImporto(F24.Item("TotaleCreditoEnti"), 15))
            If F24.Item("SaldoEnti") > 0 Then
                a.Append("P")
                a.Append(CreaImporto(F24.Item("SaldoEnti"), 15))
            Else
                a.Append("N")
                a.Append(CreaImporto(F24.Item("SaldoEnti") * -1, 15))
            End If
            a.Append(Space(58))
            Crea4008 = a.ToString
        End Function

        ''' <summary>
        ''' Detail line for one INAIL row; the non-text fields are zero-padded by Stringa, and only
        ''' the one-character cause is space-padded and upper-cased.
        ''' </summary>
        Private Function Crea4009(ByVal r As DataRowView, ByVal idx As Integer) As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("09")
            a.Append("0" & idx)
            a.Append(Stringa(r.Item("CodiceSedeINAIL").ToString, 5))
            a.Append(Stringa(r.Item("PosizioneNumeroINAIL").ToString, 8))
            a.Append(Stringa(r.Item("PosizioneccINAIL").ToString, 2))
            a.Append(Stringa(r.Item("CausaleINAIL").ToString, 1, True))
            ' Four blanks separate the cause from the six-character reference number.
            a.Append(Space(4))
            a.Append(Stringa(r.Item("NumeroDiRiferimentoINAIL").ToString, 6))
            a.Append(CreaImporto(r.Item("ImportoDebito"), 15))
            a.Append(CreaImporto(r.Item("ImportoCredito"), 15))
            a.Append(Space(50))

            Crea4009 = a.ToString
        End Function

        ''' <summary>
        ''' INAIL summary, laid out like the Erario summary with sub-type 10.
        ''' </summary>
        Private Function Crea4010() As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("10")
            a.Append(CreaImporto(F24.Item("TotaleDebitoINAIL"), 15))
            a.Append(CreaImporto(F24.Item("TotaleCreditoINAIL"), 15))
            If F24.Item("SaldoINAIL") > 0 Then
                a.Append("P")
                a.Append(CreaImporto(F24.Item("SaldoINAIL"), 15))
            Else
                a.Append("N")
                a.Append(CreaImporto(F24.Item("SaldoINAIL") * -1, 15))
            End If
            a.Append(Space(62))
            Crea4010 = a.ToString
        End Function

        ''' <summary>
        ''' Detail line for one Altri row: ente code, office, contribution code, position and
        ''' period.
        ''' </summary>
        Private Function Crea4011(ByVal r As DataRowView, ByVal idx As Integer) As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("11")
            a.Append("0" & idx)
            a.Append(Stringa(r.Item("CodiceEntePrevidenza").ToString, 4, True))
            ' When the office code equals "0002", five blanks are written in place of the office
            ' code.
            If r.Item("CodiceSedeEntePrevidenza") = "0002" Then
                a.Append(Space(5))
            Else
                a.Append(Stringa(r.Item("CodiceSedeEntePrevidenza").ToString, 5, True))
            End If
            a.Append(Stringa(r.Item("CausaleContributoPrevidenza").ToString, 4, True))
            a.Append(Stringa(r.Item("CodicePosizionePrevidenza").ToString, 9))
            a.Append(String.Format("{0:MMyyyy}", r.Item("PeriodoDa")))
            If r.Item("periodoa") Is DBNull.Value Then
                a.Append("000000")
            Else
                a.Append(String.Format("{0:MMyyyy}", r.Item("PeriodoA")))
            End If
            a.Append(CreaImporto(r.Item("ImportoDebito"), 15))
            a.Append(CreaImporto(r.Item("ImportoCredito"), 15))
            a.Append(Space(42))

            Crea4011 = a.ToString
        End Function

        ''' <summary>
        ''' Altri summary; r is the first Altri row and only supplies the ente code, while the
        ''' amounts come from the header row's Altri totals.
        ''' </summary>
        Private Function Crea4012(ByVal r As DataRowView) As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("40")
            a.Append("0000001")
            a.Append("12")
            a.Append(Stringa(r.Item("CodiceEntePrevidenza").ToString, 4, True))
            a.Append(CreaImporto(F24.Item("TotaleDebitoAltri"), 15))
            a.Append(CreaImporto(F24.Item("TotaleCreditoAltri"), 15))
            If F24.Item("SaldoAltri") > 0 Then
                a.Append("P")
                a.Append(CreaImporto(F24.Item("SaldoAltri"), 15))
            Else
                a.Append("N")
                a.Append(CreaImporto(F24.Item("SaldoAltri") * -1, 15))
            End If
            a.Append(Space(58))

            Crea4012 = a.ToString

        End Function

        ''' <summary>
        ''' First closing record: bank codes, the grand total, the VAT number from preferences and
        ''' the sum of the section credits.
        ''' </summary>
        Private Function Crea5001() As String
            Dim a As New StringBuilder(120)
            Dim c As DataView

            a.Append(Space(1))
            a.Append("50")
            a.Append("0000001")
            a.Append("01")
            a.Append(Stringa(F24.Item("ABIVersamento"), 5))
            a.Append(Stringa(F24.Item("CABVersamento"), 5))
            a.Append(Stringa(F24.Item("AddebitoConto"), 12, True))
            ' The bank list is sorted by Nome before the search, because DataView.Find searches on
            ' the sort key and returns -1 when no row matches.
            c = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Banche)
            c.Sort = "Nome"
            Dim i As Integer = c.Find(F24.Item("DelegaSoggetto"))
            ' When no row matches DelegaSoggetto, the one-character field is left blank.
            If i >= 0 Then
                a.Append(Stringa(c.Item(i).Item("CIN"), 1))
            Else
                a.Append(Space(1))
            End If
            a.Append(CreaImporto(F24.Item("TotaleGenerale"), 15))
            ' One character records whether a third party makes the payment: "1" if it does, "0"
            ' if not.
            If CBool(F24.Item("IsVersamentoDaParteDiTerzi")) Then
                a.Append(Stringa("1", 1))
            Else
                a.Append(Stringa("0", 1))
            End If
            a.Append(Space(2))
            ' With no VAT number in preferences, 16 blanks are written; otherwise it is
            ' upper-cased and space-padded to 16.
            If GenericTools.Preferenze.IsPartitaIVANull Then
                a.Append(Space(16))
            Else
                a.Append(Stringa(GenericTools.Preferenze.PartitaIVA, 16, True))
            End If
            ' A zero grand total writes "1" and any other total writes "2".
            If F24.Item("TotaleGenerale") = 0 Then
                a.Append("1")
            Else
                a.Append("2")
            End If
            a.Append(String.Format("{0:yyyyMMdd}", F24.Item("DataVersamento")))
            ' somma del totale credito 
            a.Append(CreaImporto((F24.Item("TotaleCreditoErario") + F24.Item("TotaleCreditoINPS") + F24.Item("TotaleCreditoRegioni") + _
                                  F24.Item("TotaleCreditoEnti") + F24.Item("TotaleCreditoINAIL") + F24.Item("TotaleCreditoAltri")), 15))

            ' After the credit sum come two blanks, the literal 3 and 24 blanks, which fill the
            ' record to 120.
            a.Append(Space(2))
            a.Append(Stringa("3", 1))
            a.Append(Space(24))

            Crea5001 = a.ToString
        End Function

        ''' <summary>
        ''' Second closing record: the VAT number, the bank codes again and the company name from
        ''' preferences.
        ''' </summary>
        Private Function Crea5002() As String
            Dim a As New StringBuilder(120)

            a.Append(Space(1))
            a.Append("50")
            a.Append("0000001")
            a.Append("02")
            If GenericTools.Preferenze.IsPartitaIVANull Then
                a.Append(Space(16))
            Else
                ' The VAT number is followed by 5 spaces, so this field fills 16 characters only
                ' when the number has 11.
                a.Append(GenericTools.Preferenze.PartitaIVA & Space(5))
            End If
            a.Append(Space(4))
            a.Append(Stringa(F24.Item("ABIVersamento"), 5))
            a.Append(Stringa(F24.Item("CABVersamento"), 5))
            a.Append(Space(20))
            a.Append("1")
            ' The name is padded to at least 45 characters and then cut to 45 by Stringa; it is
            ' not upper-cased.
            a.Append(Stringa(GenericTools.Preferenze.RagioneSociale1.PadRight(45), 45))
            a.Append(Space(12))

            Crea5002 = a.ToString
        End Function

        ''' <summary>
        ''' Writes an amount as digits only, with two implied decimals. With l = 15 the mask is
        ''' thirteen zeros then ".00", so 1234.5 formats as 0000000001234.50 and becomes
        ''' 000000000123450 once the point is removed, whatever the current culture. The result is
        ''' exactly l characters when the value is not negative. This is why callers turn negative
        ''' balances positive first.
        ''' </summary>
        Private Function CreaImporto(ByVal importo As Decimal, ByVal l As Short) As String
            ' l counts every digit written, including the two decimals, so l - 2 zeros go before
            ' the point.
            Dim c As String = ""

            c = c.PadLeft(l - 2, "0") & ".00"
            Return String.Format(Globalization.CultureInfo.InvariantCulture, "{0:" & c & "}", importo).Replace(".", "")
        End Function

        ''' <summary>
        ''' Fits a value to exactly lung characters, or returns it unchanged when it already has
        ''' that length. DBNull gives all spaces. Shorter values are zero-padded on the left, or
        ''' with IsString space-padded on the right and upper-cased. Longer values are cut to the
        ''' first lung characters without upper-casing. Examples: Stringa(42, 5) gives "00042", and
        ''' Stringa("Roma", 6, True) gives "ROMA  ".
        ''' </summary>
        Private Function Stringa(ByVal str As Object, ByVal lung As Short, Optional ByVal IsString As Boolean = False) As String

            If str Is DBNull.Value Then
                Dim d As String = Space(lung)
                Stringa = d
            ElseIf str.ToString.Length < lung Then
                Stringa = str.ToString
                If IsString Then
                    Stringa = Stringa.PadRight(lung, " ").ToUpper
                Else
                    Stringa = Stringa.PadLeft(lung, "0")
                End If
            ElseIf str.ToString.Length = lung Then
                If IsString Then
                    Stringa = str.ToString.ToUpper
                Else
                    Stringa = str.ToString
                End If
            Else
                ' Truncation keeps the left part and ignores IsString, so text that is too long
                ' stays in its original case.
                Stringa = str.ToString.Substring(0, lung)
            End If
        End Function


    End Class


End Namespace
