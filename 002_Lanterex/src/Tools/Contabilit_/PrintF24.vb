' Prints one stored payment record onto the image of a pre-printed form, as three copies in a row.
' Print builds six filtered views of the record's child rows, one per form section, then prints
' once per copy. The PrintPage handler stretches the form image over the printable area and calls
' one drawing routine per section. Every routine places text in form units: Convert multiplies by
' 4, and CoordX/CoordY rescale that against the page area, so each routine needs mArea to be set.
' The routines also share the xPos/yPos fields, and the amount helpers print on whatever row the
' caller last put in yPos.
Imports Lanterex.Data

Namespace Tools.Contabilità
    Friend Class PrintF24

        ''' <summary>
        ''' Child rows of the current record, one view per form section, all filled by SetChildView;
        ''' each section routine walks its own view in the view's order.
        ''' </summary>
        Private mErario As DataView
        Private mAltri As DataView
        Private mINPS As DataView
        Private mINAIL As DataView
        Private mRegioni As DataView
        Private mICI As DataView
        ''' <summary>
        ''' The record being printed; the drawing routines read its header fields directly with the
        ''' ! operator, so it must be set before printing starts.
        ''' </summary>
        Private mf24 As DataRowView
        ''' <summary>
        ''' Replaced for every copy, so each copy is a separate print job with its own PrintPage
        ''' handler.
        ''' </summary>
        Private p As Printing.PrintDocument
        ''' <summary>
        ''' Shared drawing cursor: every routine sets these before each DrawString, and PrintDebito,
        ''' PrintCredito and the total/saldo helpers take yPos as the caller left it.
        ''' </summary>
        Private xPos As Single = 0
        Private yPos As Single = 0
        ''' <summary>
        ''' Copy number 1, 2 or 3, set by Print before each job; only Piede reads it, to choose the
        ''' footer.
        ''' </summary>
        Private mPage As Short
        ''' <summary>The page's printable area, or its bounds in points where Mono leaves that area empty.</summary>
        Private mArea As RectangleF

        ''' <summary>
        ''' Loaded when the instance is created, so the image file must already be in the working
        ''' directory at that point; it is drawn as the background of every page.
        ''' </summary>
        Private mF24Img As New Bitmap(IO.Path.Combine(Environment.CurrentDirectory, "f24_p1.bmp"))

        ''' <summary>
        ''' Sets the record and its section views, then sends three jobs to the given printer. All
        ''' three copies draw the same data; they differ only in the footer chosen by mPage.
        ''' </summary>
        Friend Sub Print(f24 As DataRowView, printer As Printing.PrinterSettings)

            mf24 = f24
            ' SetChildView reads mf24 rather than its argument, so the assignment above has to
            ' come first.
            SetChildView(mf24)

            ' One pass per copy; mPage must be updated before Print because the handler reads it
            ' while the job is being printed.
            For i As Integer = 1 To 3
                mPage = i

                ' A new document for each copy.
                p = New Printing.PrintDocument
                p.PrinterSettings = printer

                ' The handler is attached to the new document only, so each job raises
                ' Me_PrintPage exactly once per page it prints.
                AddHandler p.PrintPage, AddressOf Me_PrintPage

                Try
                    ' Print raises PrintPage synchronously, so an exception thrown while drawing
                    ' the page ends up in this Catch.
                    p.Print()
                Catch ex As Exception
                    ' A failing copy is reported and the loop carries on with the next copy.
                    GenericTools.ShowMessage(ex.ToString, GenericTools.MessageType.ErrorMessage, True)
                End Try

            Next

            Exit Sub

        End Sub

        ''' <summary>
        ''' Draws a single page, which is the whole form: background image first, then the sections
        ''' top to bottom, then the footer. No HasMorePages is set, so every job is one page long.
        ''' </summary>
        Private Sub Me_PrintPage(ByVal sender As Object, _
                                 ByVal ev As Printing.PrintPageEventArgs)

            ' UTILIZZI IL DEFAULT_PAGE_SETTINGS.PRINTABLE_AREA PER SAPERE DOVE 
            ' POSSO SCRIVERE IN ACCORDO ALLA STAMPANTE SELEZIONATA

            Dim font As Font
            ' One font is used for every field on the page and is released once the page has been
            ' drawn.
            font = New Font("Arial", 8.28)

            ' mArea has to be set before any CoordX/CoordY call, because both of them scale
            ' against its size.
            mArea = ev.PageSettings.PrintableArea
            ' Mono leaves that area empty, and places text on its printer's page in points: there the
            ' whole page is drawn, in points.
            If mArea.IsEmpty Then ev.Graphics.PageUnit = GraphicsUnit.Point : mArea = New RectangleF(0, 0, ev.PageBounds.Width * 0.72F, ev.PageBounds.Height * 0.72F)
            ' The image is stretched to the same width and height that CoordX/CoordY scale
            ' against, so the text stays aligned with the image's boxes whatever the area's size.
            ev.Graphics.DrawImage(mF24Img, 0, 0, mArea.Width, mArea.Height)

            ' Each section sets its own yPos before using the shared amount helpers, so the order
            ' of these calls does not carry rows from one section to the next. Piede is last, so
            ' on copies 2 and 3 its white strip is painted after the image.
            Intestazione(ev, font)
            Erario(ev, font)
            INPS(ev, font)
            Regioni(ev, font)
            ICI(ev, font)
            INAIL(ev, font)
            Altri(ev, font)
            DatiVersamento(ev, font)
            Saldo(ev, font)
            Assegno(ev, font)
            Piede(ev, font)

            ' Only the font is disposed here; the StringFormat objects created for each DrawString
            ' are left alone.
            font.Dispose()


        End Sub

        ''' <summary>
        ''' Scales a form position by 4, for example 281.5 becomes 1126. CoordX/CoordY divide by the
        ''' working size scaled the same way, so the factor cancels out except in w2 widths that are
        ''' subtracted before scaling.
        ''' </summary>
        Private Function Convert(n As Single) As Single
            n = n * 0.04 * 100
            Return n
        End Function

        ''' <summary>
        ''' Footer. On copy 1 it fills the bank debit fields when the payment type is 1. On copies 2
        ''' and 3 it blanks the image's bottom strip and writes a centered label instead.
        ''' </summary>
        Private Sub Piede(ev As Printing.PrintPageEventArgs, font As Font)
            If mPage = 1 Then

                ' Any value other than 1 leaves the copy 1 footer untouched.
                If mf24!TipoPagamento = 1 Then 'Conto corrente  

                    yPos = CoordY(Convert(281.5))
                    xPos = CoordX(Convert(32))
                    ev.Graphics.DrawString(mf24!AddebitoConto.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                    xPos = CoordX(Convert(82))
                    ev.Graphics.DrawString(mf24!AddebitoABI.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                    xPos = CoordX(Convert(107))
                    ev.Graphics.DrawString(mf24!AddebitoCAB.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                End If

            ElseIf mPage = 2 Then 'copia banca

                Dim blackPen As New Pen(Color.White)
                ' Starts at form height 279, which is below everything the earlier sections draw
                ' (the lowest is 271.5), so only the image's own footer is hidden. The x of
                ' Convert(2) is used without CoordX.
                ev.Graphics.FillRectangle(Brushes.White, Convert(2), CoordY(Convert(279)), mArea.Width, mArea.Height)

                yPos = CoordY(Convert(281))
                Dim txt As String = "2° COPIA PER LA BANCA/POSTE/CONCESSIONARIO"
                ' Centering is worked out from PaperSize.Width minus the measured text width,
                ' halved. That value goes straight to CoordX without Convert, unlike every other
                ' position here.
                xPos = CoordX((ev.PageSettings.PaperSize.Width - ev.Graphics.MeasureString(txt, font).Width) / 2)
                ev.Graphics.DrawString(txt, font, Brushes.Black, xPos, yPos, New StringFormat)

            ElseIf mPage = 3 Then 'copia agente

                ev.Graphics.FillRectangle(Brushes.White, Convert(2), CoordY(Convert(279)), mArea.Width, mArea.Height)


                yPos = CoordY(Convert(281))
                Dim txt As String = "COPIA IL SOGGETTO CHE EFFETTUA IL VERSAMENTO"
                xPos = CoordX((ev.PageSettings.PaperSize.Width - ev.Graphics.MeasureString(txt, font).Width) / 2)
                ev.Graphics.DrawString(txt, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If
        End Sub

        ''' <summary>
        ''' Fills the cheque boxes only when the payment type is 2; otherwise nothing is drawn.
        ''' </summary>
        Private Sub Assegno(ev As Printing.PrintPageEventArgs, font As Font)
            If mf24!TipoPagamento = 2 Then 'Assegno

                xPos = CoordX(Convert(166))
                ' The X goes in column 166: type 1 at height 261, type 2 at 265.5. Any other type
                ' gets no X, but the number, ABI and CAB below are still printed.
                If mf24!TipoAssegno = 1 Then 'Circolare semplice

                    yPos = CoordY(Convert(261))
                    ev.Graphics.DrawString("X", font, Brushes.Black, xPos, yPos, New StringFormat)

                ElseIf mf24!TipoAssegno = 2 Then 'Circolare

                    yPos = CoordY(Convert(265.5))
                    ev.Graphics.DrawString("X", font, Brushes.Black, xPos, yPos, New StringFormat)

                End If

                ' The cheque number sits on row 265, and ABI and CAB share row 269.5.
                xPos = CoordX(Convert(121.3))
                yPos = CoordY(Convert(265))
                ev.Graphics.DrawString(mf24!AssegnoNumero.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                yPos = CoordY(Convert(269.5))
                xPos = CoordX(Convert(141.3))
                ev.Graphics.DrawString(mf24!AssegnoABI.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                xPos = CoordX(Convert(171.3))
                ev.Graphics.DrawString(mf24!AssegnoCAB.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If

        End Sub

        ''' <summary>
        ''' Grand total line at form height 247.5. The integer part is right-aligned against column
        ''' 194 and the two decimal digits go in separate boxes at 196 and 199. The sign is dropped
        ''' through Math.Abs.
        ''' </summary>
        Private Sub Saldo(ev As Printing.PrintPageEventArgs, font As Font)

            ' Fix truncates toward zero and the result is stored in an Integer, so a total beyond
            ' the Integer range makes the conversion throw.
            Dim valore As Decimal = CDec(mf24!TotaleGenerale)
            Dim valoreIntero As Integer = Fix(valore)
            Dim txt As String
            Dim charDecimale As String

            'TOTALE A DEBITO CASELLE SEGNO '+'

            yPos = CoordY(Convert(247.5))

            'Totale da versamento di terzi X
            If mf24!IsVersamentoDaParteDiTerzi Then
                xPos = CoordX(Convert(111.5))
                ev.Graphics.DrawString("X", font, Brushes.Black, xPos, yPos, New StringFormat)
            End If

            'parte intera
            txt = Format(Math.Abs(valoreIntero), "###,###,##0")

            ' The width in page units is rounded to an Integer and subtracted before CoordX, so
            ' the text ends at column 194. For example, with mArea.Width 800 the column lands at
            ' 194 × 800 / 201.5069 ≈ 770.2.
            Dim w2 As Integer = ev.Graphics.MeasureString(txt, font).Width

            xPos = CoordX(Convert(194) - (w2))
            ev.Graphics.DrawString(txt, font, Brushes.Black, xPos, yPos, New StringFormat)

            ' Parte decimale
            xPos = CoordX(Convert(196))
            ' The fraction formats as separator plus two digits. For 1234.56 that gives ".56" (or
            ' ",56" under a comma-decimal culture), and characters 1 and 2 are "5" and "6".
            txt = Format(Math.Abs(valore) - (Math.Abs(valoreIntero)), ".00")
            charDecimale = txt.Substring(1, 1)
            ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

            xPos = CoordX(Convert(199))
            charDecimale = txt.Substring(2, 1)
            ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

        End Sub

        ''' <summary>
        ''' Delegation fields at the top right, plus the ABI, CAB and payment date, which all share
        ''' row 271.5 at the bottom left.
        ''' </summary>
        Private Sub DatiVersamento(ev As Printing.PrintPageEventArgs, font As Font)
            Dim i As Integer = 1

            ' DELEGA Soggetto
            yPos = CoordY(Convert(11.5))
            xPos = CoordX(Convert(117))
            ev.Graphics.DrawString(mf24!DelegaSoggetto.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            'DELEGA Agenzia
            yPos = CoordY(Convert(20.5))
            xPos = CoordX(Convert(117))
            ev.Graphics.DrawString(mf24!DelegaAgenzia.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            'DELEGA Provincia
            xPos = CoordX(Convert(185))
            ev.Graphics.DrawString(mf24!DelegaProvincia.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            'ABI VERSAMENTO
            yPos = CoordY(Convert(271.5))
            xPos = CoordX(Convert(60))
            ev.Graphics.DrawString(mf24!ABIVersamento.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            'CAB VERSAMENTO
            xPos = CoordX(Convert(90))
            ev.Graphics.DrawString(mf24!CABVersamento.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            'DATA VERSAMENTO
            For Each c As Char In Format(CDate(mf24!DataVersamento), "ddMMyyyy").ToCharArray

                ' "ddMMyyyy" always gives 8 characters, and character i goes in a box at 6.5 + (i
                ' − 1) × 5. The first is at 6.5 and the eighth at 41.5.
                xPos = CoordX(Convert(6.5) + ((i - 1) * Convert(5)))
                ev.Graphics.DrawString(c.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                i += 1

            Next

        End Sub

        ''' <summary>
        ''' Section with code 6. Rows start at form height 230.7, 4.2 apart, and the totals go on
        ''' row 239.1. Each row prints the entity code one character per box, then the identifiers,
        ''' the period and the row amounts.
        ''' </summary>
        Private Sub Altri(ev As Printing.PrintPageEventArgs, font As Font)
            Dim i As Integer = 1
            Dim d As Date
            Dim j As Integer = 1

            For Each rv As DataRowView In mAltri

                ' The third row, for example, lands at 230.7 + 2 × 4.2 = 239.1. The loop sets no
                ' limit on how many rows are drawn.
                yPos = CoordY(Convert(230.7) + ((i - 1) * Convert(4.2)))

                j = 1
                For Each c As Char In rv!CodiceEntePrevidenza.ToString.ToCharArray

                    ' The code characters go in boxes 4 units apart, starting at 3.5.
                    xPos = CoordX(Convert(3.5) + ((j - 1) * Convert(4)))
                    ev.Graphics.DrawString(c.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                    j += 1

                Next

                'Codice Sede Ente previdenza
                xPos = CoordX(Convert(20))
                ev.Graphics.DrawString(rv!CodiceSedeEntePREVIDENZA.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                'Causale Contributo
                xPos = CoordX(Convert(35))
                ev.Graphics.DrawString(rv!CausaleContributoPREVIDENZA.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' Codice Posizione
                xPos = CoordX(Convert(48))
                ev.Graphics.DrawString(rv!CodicePosizionePREVIDENZA.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' Periodo di Riferimento
                ' PERIODO DA
                xPos = CoordX(Convert(75.5))
                ' PeriodoDa is assigned to a Date without a DBNull check, so every row here must
                ' have one. PeriodoA is optional and is skipped when null.
                d = rv!PeriodoDa
                ev.Graphics.DrawString(d.Month.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                xPos = CoordX(Convert(80.5))
                ev.Graphics.DrawString(d.Year.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' PERIODO A
                If rv!PeriodoA IsNot DBNull.Value Then

                    d = rv!PeriodoA
                    xPos = CoordX(Convert(94))
                    ev.Graphics.DrawString(d.Month.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                    xPos = CoordX(Convert(99))
                    d = rv!PeriodoA
                    ev.Graphics.DrawString(d.Year.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                End If

                'Importo a Debito
                PrintDebito(ev, font, rv!ImportoDebito)

                ' Importo a Credito
                PrintCredito(ev, font, rv!ImportoCredito)

                i += 1

            Next

            ' Totale a DEBITO
            yPos = CoordY(Convert(239.1))
            ' The totals go on one fixed line below the rows. Only positive debit and credit
            ' totals are drawn, while the saldo is always drawn with its sign.
            PrintTotaleDebito(ev, font, mf24!TotaleDebitoAltri)

            'TOTALE a Credito
            PrintTotaleCredito(ev, font, mf24!TotaleCreditoAltri)

            'SALDO Altre Amministrazioni
            PrintSaldo(ev, font, mf24!SaldoAltri)

        End Sub

        ''' <summary>
        ''' Section with code 5. Rows start at 209.5, 4.2 apart, and the totals go on row 222.1. The
        ''' fields are printed whole, with no per-character boxes.
        ''' </summary>
        Private Sub INAIL(ev As Printing.PrintPageEventArgs, font As Font)

            Dim i As Integer = 1

            For Each rv As DataRowView In mINAIL

                ' Row i is placed at 209.5 + (i − 1) × 4.2, converted to page units by CoordY.
                yPos = CoordY(Convert(209.5) + ((i - 1) * Convert(4.2)))

                'Codice Sede INAIL
                xPos = CoordX(Convert(34))
                ev.Graphics.DrawString(rv!CodiceSedeINAIL.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                'Numero posizione
                xPos = CoordX(Convert(49))
                ev.Graphics.DrawString(rv!PosizioneNumeroINAIL.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' CC posizione
                xPos = CoordX(Convert(69.5))
                ev.Graphics.DrawString(rv!PosizioneccINAIL.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' Numero di riferimento
                xPos = CoordX(Convert(81))
                ev.Graphics.DrawString(rv!NumeroDiRIferimentoINAIL.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' Causale
                xPos = CoordX(Convert(98.5))
                ev.Graphics.DrawString(rv!CausaleINAIL.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                'Importo a Debito
                PrintDebito(ev, font, rv!ImportoDebito)

                ' Importo a Credito
                PrintCredito(ev, font, rv!ImportoCredito)

                i += 1

            Next

            'TOTALE A DEBITO
            yPos = CoordY(Convert(222.1))
            PrintTotaleDebito(ev, font, mf24!TotaleDebitoINAIL)

            'TOTALE a Credito
            PrintTotaleCredito(ev, font, mf24!TotaleCreditoINAIL)

            'SALDO INAIL
            PrintSaldo(ev, font, mf24!SaldoINAIL)

        End Sub

        ''' <summary>
        ''' Section with code 4. Rows start at 175, with the same 4.2 step. Each row has the entity
        ''' code in per-character boxes, four flags drawn as X marks, counts and codes, then the
        ''' amounts. The totals go on row 191.8, and an optional deduction on row 196.5.
        ''' </summary>
        Private Sub ICI(ev As Printing.PrintPageEventArgs, font As Font)

            Dim txt As String = ""
            Dim i As Integer = 1
            Dim j As Integer = 1

            For Each rv As DataRowView In mICI

                ' All four flag columns (22, 27, 32, 37) can hold an X on the same row, because
                ' each flag is tested on its own.
                yPos = CoordY(Convert(175) + ((i - 1) * Convert(4.2)))

                'Codice Regione/Ente
                j = 1
                For Each c As Char In rv!CodiceRegioneEnte.ToString.ToCharArray

                    xPos = CoordX(Convert(3.5) + ((j - 1) * Convert(4)))
                    ev.Graphics.DrawString(c.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                    j += 1

                Next

                'Ravvedimento
                If rv!IsRavvedimentoICI Then
                    xPos = CoordX(Convert(22))
                    ev.Graphics.DrawString("X", font, Brushes.Black, xPos, yPos, New StringFormat)
                End If

                'Variazione Immobile
                If rv!IsVariazioneImmobileICI Then
                    xPos = CoordX(Convert(27))
                    ev.Graphics.DrawString("X", font, Brushes.Black, xPos, yPos, New StringFormat)
                End If

                'Acconto
                If rv!IsAccontoICI Then
                    xPos = CoordX(Convert(32))
                    ev.Graphics.DrawString("X", font, Brushes.Black, xPos, yPos, New StringFormat)
                End If

                'Saldo
                If rv!IsSaldoICI Then
                    xPos = CoordX(Convert(37))
                    ev.Graphics.DrawString("X", font, Brushes.Black, xPos, yPos, New StringFormat)
                End If

                ' N. immobili in versamento
                xPos = CoordX(Convert(42))
                ev.Graphics.DrawString(rv!NumeroImmobiliICI.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                'Codice Tributo
                xPos = CoordX(Convert(56))
                ev.Graphics.DrawString(rv!CodiceTributo.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' Rateazione
                xPos = CoordX(Convert(80))
                ev.Graphics.DrawString(rv!Rateazione.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                'Anno di riferimento
                xPos = CoordX(Convert(97))
                ev.Graphics.DrawString(rv!AnnoDiRiferimento.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                'Importo a Debito
                PrintDebito(ev, font, rv!ImportoDebito)

                ' Importo a Credito
                PrintCredito(ev, font, rv!ImportoCredito)

                i += 1

            Next

            'TOTALE A DEBITO
            yPos = CoordY(Convert(191.8))
            PrintTotaleDebito(ev, font, mf24!TotaleDebitoEnti)

            'TOTALE A CREDITO
            PrintTotaleCredito(ev, font, mf24!TotaleCreditoEnti)

            'SALDO
            PrintSaldo(ev, font, mf24!SaldoEnti)

            ' DETRAZIONE PRIMA CASA
            Dim valoreIntero As Integer
            Dim charDecimale As String

            yPos = CoordY(Convert(196.5))
            ' AndAlso means a null deduction is never compared with 0. Both null and zero leave
            ' the field blank.
            If mf24!DetrazionePrimaCasaICI IsNot DBNull.Value AndAlso mf24!DetrazionePrimaCasaICI <> 0 Then

                'converte numero intero
                valoreIntero = Fix(mf24!DetrazionePrimaCasaICI)

                'parte intera
                txt = Format(valoreIntero, "###,###,##0")
                Dim w2 As Integer = ev.Graphics.MeasureString(txt, font).Width
                ' The deduction is right-aligned against column 44, with its decimal digits at 45
                ' and 47.5. It uses the same integer/fraction split as Saldo, without the sign
                ' handling.
                xPos = CoordX(Convert(44) - (w2))
                ev.Graphics.DrawString(txt, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' Parte decimale
                xPos = CoordX(Convert(45))
                txt = Format(mf24!DetrazionePrimaCasaICI - (valoreIntero), ".00")
                charDecimale = txt.Substring(1, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

                xPos = CoordX(Convert(47.5))
                charDecimale = txt.Substring(2, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If

        End Sub

        ''' <summary>
        ''' Section with code 3. Rows start at 145.5, 4.2 apart, and the totals go on row 162.3.
        ''' </summary>
        Private Sub Regioni(ev As Printing.PrintPageEventArgs, font As Font)

            Dim txt As String = Nothing

            Dim i As Integer = 1

            For Each rv As DataRowView In mRegioni

                yPos = CoordY(Convert(145.5) + ((i - 1) * Convert(4.2)))

                xPos = CoordX(Convert(4))
                If rv!CodiceRegioneENTE IsNot DBNull.Value Then
                    ' The region code is split into its first two characters, drawn in boxes at 4
                    ' and 9. A non-null code shorter than two characters makes Substring throw,
                    ' and any characters after the second are not printed.
                    txt = rv!CodiceRegioneENTE.ToString.Substring(0, 1)
                    ev.Graphics.DrawString(txt, font, Brushes.Black, xPos, yPos, New StringFormat)

                    xPos = CoordX(Convert(9))
                    txt = rv!CodiceRegioneENTE.ToString.Substring(1, 1)
                    ev.Graphics.DrawString(txt, font, Brushes.Black, xPos, yPos, New StringFormat)
                End If

                ' CodiceTributo
                xPos = CoordX(Convert(56))
                ev.Graphics.DrawString(rv!CodiceTributo.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' Rateazione
                xPos = CoordX(Convert(80))
                ev.Graphics.DrawString(rv!Rateazione.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                'AnnoRiferimento
                xPos = CoordX(Convert(97))
                ev.Graphics.DrawString(rv!AnnoDiRiferimento.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' Importo a debito
                PrintDebito(ev, font, rv!ImportoDebito)

                ' Importo a credito
                PrintCredito(ev, font, rv!ImportoCredito)

                i += 1
            Next

            'TOTALE A DEBITO
            yPos = CoordY(Convert(162.3))
            PrintTotaleDebito(ev, font, mf24!TotaleDebitoRegioni)

            'TOTALE a Credito
            PrintTotaleCredito(ev, font, mf24!TotaleCreditoRegioni)

            'SALDO Regioni/provincia
            PrintSaldo(ev, font, mf24!SaldoRegioni)

        End Sub

        ''' <summary>
        ''' Section with code 2. Rows start at 115.7, 4.2 apart, and the totals go on row 132.5. The
        ''' period month and year are printed as plain numbers, so month 3 prints as "3".
        ''' </summary>
        Private Sub INPS(ev As Printing.PrintPageEventArgs, font As Font)
            Dim i As Integer = 1
            Dim d As Date

            For Each rv As DataRowView In mINPS

                ' Row i is placed at 115.7 + (i − 1) × 4.2, so the second row lands at 119.9.
                yPos = CoordY(Convert(115.7) + ((i - 1) * Convert(4.2)))

                'Codice Sede INPS
                xPos = CoordX(Convert(3.5))
                ev.Graphics.DrawString(rv!CodiceSedeINPS.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                'Causale Contributo
                xPos = CoordX(Convert(17))
                ev.Graphics.DrawString(rv!CausaleContributoINPS.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' Matricola INPS
                xPos = CoordX(Convert(29))
                ev.Graphics.DrawString(rv!MatricolaINPS.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' PERIODO DA
                xPos = CoordX(Convert(75.5))
                d = rv!PeriodoDa
                ev.Graphics.DrawString(d.Month.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                xPos = CoordX(Convert(80.5))
                ev.Graphics.DrawString(d.Year.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                ' PERIODO A

                xPos = CoordX(Convert(94))

                ' xPos is already set to column 94 above, so a null PeriodoA simply leaves both
                ' period-end boxes empty.
                If rv!PeriodoA IsNot DBNull.Value Then

                    d = rv!PeriodoA
                    ev.Graphics.DrawString(d.Month.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                    xPos = CoordX(Convert(99))
                    ev.Graphics.DrawString(d.Year.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                End If

                'Importo a Debito
                PrintDebito(ev, font, rv!ImportoDebito)

                ' Importo a Credito
                PrintCredito(ev, font, rv!ImportoCredito)

                i += 1

            Next

            ' Totale a DEBITO
            yPos = CoordY(Convert(132.5))
            PrintTotaleDebito(ev, font, mf24!TotaleDebitoINPS)

            'TOTALE a Credito
            PrintTotaleCredito(ev, font, mf24!TotaleCreditoINPS)

            'SALDO Ente previdenziale
            PrintSaldo(ev, font, mf24!SaldoINPS)

        End Sub

        ''' <summary>
        ''' Section with code 1. Rows start at 72.6 and the totals go on row 97.8. Below the totals,
        ''' the office and act codes are printed character by character.
        ''' </summary>
        Private Sub Erario(ev As Printing.PrintPageEventArgs, font As Font)

            Dim i As Integer = 1
            Dim rv As DataRowView

            For Each rv In mErario

                ' For example, the fourth row lands at 72.6 + 3 × 4.2 = 85.2.
                yPos = CoordY(Convert(72.6) + ((i - 1) * Convert(4.2)))

                '1-ERARIO
                xPos = CoordX(Convert(58))
                ev.Graphics.DrawString(rv!CodiceTributo.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                xPos = CoordX(Convert(79))
                ev.Graphics.DrawString(rv!Rateazione.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                xPos = CoordX(Convert(97))
                ev.Graphics.DrawString(rv!AnnoDiRiferimento.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

                PrintDebito(ev, font, rv!ImportoDebito)

                PrintCredito(ev, font, rv!ImportoCredito)

                i += 1
            Next

            ' TOTALE A DEBITO
            yPos = CoordY(Convert(97.8))
            PrintTotaleDebito(ev, font, mf24!TotaleDebitoErario)

            'TOTALE a Credito
            PrintTotaleCredito(ev, font, mf24!TotaleCreditoErario)

            'SALDO
            PrintSaldo(ev, font, mf24!SaldoErario)

            'CODICE UFFICIO
            yPos += CoordY(Convert(4.2))

            ' yPos was moved down by one row step from the totals line, which gives about the
            ' position of form height 102.0 (only CoordY rounding differs). The office code starts
            ' at 4 and the act code at 29, with boxes 5 units apart.
            i = 1
            Dim c As Char
            For Each c In mf24!CodiceUfficio.ToString.ToCharArray
                xPos = CoordX(Convert(4) + ((i - 1) * Convert(5)))
                ev.Graphics.DrawString(c.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                i += 1
            Next

            'CODICE ATTO
            i = 1
            For Each c In mf24!CodiceAtto.ToString.ToCharArray
                xPos = CoordX(Convert(29) + ((i - 1) * Convert(5)))
                ev.Graphics.DrawString(c.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                i += 1
            Next

        End Sub

#Region "Funzione di stampa circoscritte"

        ''' <summary>
        ''' Prints a signed balance on the current yPos. The sign goes at 170.5, the integer
        ''' magnitude is right-aligned against 194, and the decimal digits go at 196 and 199. For
        ''' example, -12.34 gives "-", then "12", then "3" and "4".
        ''' </summary>
        Private Sub PrintSaldo(ev As Printing.PrintPageEventArgs, font As Font, txt As Decimal)

            Dim valoreIntero As Integer = Fix(txt)
            Dim charDecimale As String

            xPos = CoordX(Convert(170.5))
            ' Zero counts as positive, so a zero balance prints "+" and "0", "0", "0".
            If txt >= 0 Then
                ev.Graphics.DrawString("+", font, Brushes.Black, xPos, yPos, New StringFormat)
            Else
                ev.Graphics.DrawString("-", font, Brushes.Black, xPos, yPos, New StringFormat)
            End If

            'parte intera
            Dim valoreAssoluto As String = Format(Math.Abs(valoreIntero), "###,###,##0")

            Dim w2 As Integer = ev.Graphics.MeasureString(valoreAssoluto, font).Width
            xPos = CoordX(Convert(194) - (w2))
            ev.Graphics.DrawString(valoreAssoluto, font, Brushes.Black, xPos, yPos, New StringFormat)

            'Parte decimale
            xPos = CoordX(Convert(196))
            ' Both parts use absolute values, so the fraction is always non-negative: for -12.34
            ' it is 12.34 − 12 = 0.34, formatted as ".34".
            Dim txtDecimal As String = Format(Math.Abs(txt) - (Math.Abs(valoreIntero)), ".00")
            charDecimale = txtDecimal.Substring(1, 1)
            ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

            xPos = CoordX(Convert(199))
            charDecimale = txtDecimal.Substring(2, 1)
            ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

        End Sub

        ''' <summary>
        ''' Total credit in the columns ending at 163, with decimal digits at 165 and 168. Zero and
        ''' negative totals print nothing.
        ''' </summary>
        Private Sub PrintTotaleCredito(ev As Printing.PrintPageEventArgs, font As Font, txt As Decimal)

            ' With the "##0" pattern, a total below 1 still shows "0" as its integer part. For
            ' example, 0.40 prints "0", "4", "0".
            If txt > 0 Then

                Dim valoreIntero As Integer = Fix(txt)
                Dim charDecimale As String

                'parte intera
                Dim valoreAssoluto As String = Format(valoreIntero, "###,###,##0")

                Dim w2 As Integer = ev.Graphics.MeasureString(valoreAssoluto, font).Width
                xPos = CoordX(Convert(163) - (w2))
                ev.Graphics.DrawString(valoreAssoluto, font, Brushes.Black, xPos, yPos, New StringFormat)

                'parte decimale
                xPos = CoordX(Convert(165))
                valoreAssoluto = Format(txt - valoreIntero, ".00")
                charDecimale = valoreAssoluto.Substring(1, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

                xPos = CoordX(Convert(168))
                charDecimale = valoreAssoluto.Substring(2, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If

        End Sub

        ''' <summary>
        ''' Total debit on the current yPos, in the same layout as PrintTotaleCredito but in the
        ''' debit columns: ending at 132, with decimals at 134 and 137.
        ''' </summary>
        Private Sub PrintTotaleDebito(ev As Printing.PrintPageEventArgs, font As Font, txt As Decimal)

            If txt > 0 Then

                Dim valoreIntero As Integer = Fix(txt)
                Dim charDecimale As String

                'parte intera
                Dim valoreAssoluto As String = Format(valoreIntero, "###,###,##0")
                Dim w2 As Integer = ev.Graphics.MeasureString(valoreAssoluto, font).Width
                xPos = CoordX(Convert(132) - (w2))
                ev.Graphics.DrawString(valoreAssoluto, font, Brushes.Black, xPos, yPos, New StringFormat)

                'parte decimale
                xPos = CoordX(Convert(134))
                valoreAssoluto = Format(txt - valoreIntero, ".00")
                charDecimale = valoreAssoluto.Substring(1, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

                xPos = CoordX(Convert(137))
                charDecimale = valoreAssoluto.Substring(2, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If
        End Sub

        ''' <summary>
        ''' Row debit amount, in the same columns as PrintTotaleDebito. Only values above zero are
        ''' drawn, and they go on the row its caller set in yPos.
        ''' </summary>
        Private Sub PrintDebito(ev As Printing.PrintPageEventArgs, font As Font, txt As Decimal)

            If txt > 0 Then

                Dim valoreIntero As Integer = Fix(txt)
                Dim charDecimale As String

                'parte intera
                Dim valoreAssoluto As String = Format(valoreIntero, "###,###,###")
                ' The "###,###,###" pattern prints nothing for an integer part of 0, so 0.75 shows
                ' only the digits "7" and "5". The totals, by contrast, show a leading "0".
                Dim w2 As Integer = ev.Graphics.MeasureString(valoreAssoluto, font).Width
                xPos = CoordX(Convert(132) - (w2))
                ev.Graphics.DrawString(valoreAssoluto, font, Brushes.Black, xPos, yPos, New StringFormat)

                'parte decimale
                xPos = CoordX(Convert(134))
                valoreAssoluto = Format(txt - valoreIntero, ".00")
                charDecimale = valoreAssoluto.Substring(1, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

                xPos = CoordX(Convert(137))
                charDecimale = valoreAssoluto.Substring(2, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If
        End Sub

        ''' <summary>
        ''' Row credit amount, in the same columns as PrintTotaleCredito, with the same empty
        ''' integer part for values below 1.
        ''' </summary>
        Private Sub PrintCredito(ev As Printing.PrintPageEventArgs, font As Font, txt As Decimal)

            If txt > 0 Then

                Dim valoreIntero As Integer = Fix(txt)
                Dim charDecimale As String

                'parte intera
                Dim valoreAssoluto As String = Format(valoreIntero, "###,###,###")
                Dim w2 As Integer = ev.Graphics.MeasureString(valoreAssoluto, font).Width
                xPos = CoordX(Convert(163) - (w2))
                ev.Graphics.DrawString(valoreAssoluto, font, Brushes.Black, xPos, yPos, New StringFormat)

                'parte decimale
                xPos = CoordX(Convert(165))
                valoreAssoluto = Format(txt - valoreIntero, ".00")
                charDecimale = valoreAssoluto.Substring(1, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

                xPos = CoordX(Convert(168))
                charDecimale = valoreAssoluto.Substring(2, 1)
                ev.Graphics.DrawString(charDecimale, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If

        End Sub

        ''' <summary>
        ''' Payer header. Tax code on row 34.5, name on 42.5, birth data on 51, and domicile on
        ''' 59.5. The boxed fields (tax code, birth date, province) get one character per box, while
        ''' the free text fields are drawn whole.
        ''' </summary>
        Private Sub Intestazione(ev As Printing.PrintPageEventArgs, font As Font)
            Dim txt As String = Nothing
            Dim c As Char
            Dim sigla As String

            Dim i As Integer = 1

            ' Codice Fiscale
            yPos = CoordY(Convert(34.5))
            ' Each character of the tax code gets its own box at 38 + (i − 1) × 5.1, so the 10th
            ' falls at 83.9.
            For Each c In mf24!CodiceFiscale.ToString.ToCharArray
                txt = c
                xPos = CoordX(Convert(38) + ((i - 1) * Convert(5.1)))
                ev.Graphics.DrawString(txt, font, Brushes.Black, xPos, yPos, New StringFormat)
                i += 1
            Next

            ' Anno imposta non solare
            If mf24!IsAnnoImpostaNonSolare Then
                xPos = CoordX(Convert(188.5))
                ev.Graphics.DrawString("X", font, Brushes.Black, xPos, yPos, New StringFormat)
            End If

            'Nome
            yPos = CoordY(Convert(42.5))
            xPos = CoordX(Convert(37))
            ev.Graphics.DrawString(mf24!RagioneSociale.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            'Data di nascita
            yPos = CoordY(Convert(51))
            If mf24!DataNascita IsNot DBNull.Value Then

                i = 1
                txt = Format(CDate(mf24!DataNascita), "ddMMyyyy")
                For Each c In txt.ToCharArray
                    xPos = CoordX(Convert(38) + ((i - 1) * Convert(5)))
                    ev.Graphics.DrawString(c.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)
                    i += 1
                Next

            End If

            'Sesso
            xPos = CoordX(Convert(84))
            ' The sex is drawn only when a birth date is present, which is the same test as the
            ' date boxes above.
            If mf24!DataNascita IsNot DBNull.Value Then

                ev.Graphics.DrawString(mf24!Sesso.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If

            'Comune di Nascita
            xPos = CoordX(Convert(107))
            ev.Graphics.DrawString(mf24!ComuneNascita.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            'Provincia di Nascita
            xPos = CoordX(Convert(189))
            ' The province takes two boxes, at 189 and 194. A non-null value shorter than two
            ' characters makes Substring throw.
            If mf24!ProvinciaNascita IsNot DBNull.Value Then

                txt = mf24!ProvinciaNascita
                sigla = txt.Substring(0, 1)
                ev.Graphics.DrawString(sigla, font, Brushes.Black, xPos, yPos, New StringFormat)

                xPos = CoordX(Convert(194))
                sigla = txt.Substring(1, 1)
                ev.Graphics.DrawString(sigla, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If

            'Comune
            yPos = CoordY(Convert(59.5))
            xPos = CoordX(Convert(37))
            ev.Graphics.DrawString(mf24!ComuneDomicilio.ToString, font, Brushes.Black, xPos, yPos, New StringFormat)

            'Provincia
            xPos = CoordX(Convert(115))
            If mf24!ProvinciaDomicilio IsNot DBNull.Value Then

                txt = mf24!ProvinciaDomicilio
                sigla = txt.Substring(0, 1)
                ev.Graphics.DrawString(sigla, font, Brushes.Black, xPos, yPos, New StringFormat)

                xPos = CoordX(Convert(120))
                sigla = txt.Substring(1, 1)
                ev.Graphics.DrawString(sigla, font, Brushes.Black, xPos, yPos, New StringFormat)

            End If
            'Indirizzo
            xPos = CoordX(Convert(127))
            ' CStr is used directly here, with no DBNull check like the fields above have, so a
            ' null domicile address makes the conversion fail.
            ev.Graphics.DrawString(CStr(mf24!IndirizzoDomicilio), font, Brushes.Black, xPos, yPos, New StringFormat)

        End Sub

#End Region

#Region "Coordinate in millimetri"

        ''' <summary>
        ''' Maps a Convert-scaled position onto the printable width, treating the form as 201.5069
        ''' units wide. Since both sides are scaled by 4, CoordX(Convert(x)) equals x × mArea.Width
        ''' / 201.5069.
        ''' </summary>
        Private Function CoordX(ByVal sngX As Single) As Single

            Const W96DPI_WORKING_WIDTH As Single = 201.5069

            Dim sngTmp1 As Single
            Dim sngTmp2 As Single
            ' The working width is scaled by Convert the same way as the inputs, so the factor 4
            ' cancels out.
            Dim larghezza As Single = Convert(W96DPI_WORKING_WIDTH)

            ' Reads mArea, so PrintPage must set it first. The result is rounded to one decimal.
            sngTmp1 = mArea.Width / larghezza

            ' For example, with mArea.Width 800: Convert(100) is 400, the ratio is about 0.99252,
            ' and the result is 397.0.
            sngTmp2 = CSng(Math.Round(sngX * sngTmp1, 1))

            Return sngTmp2

        End Function

        ''' <summary>
        ''' Same mapping for the height, with the form 288.4667 units tall. With mArea.Height 1100,
        ''' form height 247.5 lands at about 943.8.
        ''' </summary>
        Private Function CoordY(ByVal sngY As Single) As Single

            Const W96DPI_WORKING_HEIGHT As Single = 288.4667

            Dim sngTmp1 As Single
            Dim sngTmp2 As Single
            Dim altezza As Single = Convert(W96DPI_WORKING_HEIGHT)

            sngTmp1 = mArea.Height / altezza

            sngTmp2 = CSng(Math.Round(sngY * sngTmp1, 1))

            Return sngTmp2

        End Function

#End Region

#Region "Imposta le corrette childview del DataRow"

        ''' <summary>
        ''' Builds six separate views over the same child relation. Each one is filtered by its
        ''' Sezione code: 1 Erario, 2 INPS, 3 Regioni, 4 ICI, 5 INAIL, 6 Altri. Rows with any other
        ''' code are printed by no section.
        ''' </summary>
        Private Sub SetChildView(f24 As DataRowView)

            ' childview Erario
            mErario = mf24.CreateChildView("FK_ModelliF24_Tributi")
            mErario.RowFilter = "Sezione = " & 1

            ' childview INAIL
            mINAIL = mf24.CreateChildView("FK_ModelliF24_Tributi")
            mINAIL.RowFilter = "Sezione = " & 5

            ' childview ICI
            mICI = mf24.CreateChildView("FK_ModelliF24_Tributi")
            mICI.RowFilter = "Sezione = " & 4

            ' childview INPS
            mINPS = mf24.CreateChildView("FK_ModelliF24_Tributi")
            mINPS.RowFilter = "Sezione = " & 2

            ' childview REGIONI
            mRegioni = mf24.CreateChildView("FK_ModelliF24_Tributi")
            mRegioni.RowFilter = "Sezione = " & 3

            ' childview ALTRI
            mAltri = mf24.CreateChildView("FK_ModelliF24_Tributi")
            mAltri.RowFilter = "Sezione = " & 6

        End Sub

#End Region

    End Class
End Namespace
